namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the MouseUp event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_MouseUpEventHandler(object sender, _MediaPlayerEvents_MouseUpEvent e);
}
