namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the MouseDown event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_MouseDownEventHandler(object sender, _MediaPlayerEvents_MouseDownEvent e);
}
