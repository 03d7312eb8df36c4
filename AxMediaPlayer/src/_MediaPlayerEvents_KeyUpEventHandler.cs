namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the KeyUp event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_KeyUpEventHandler(object sender, _MediaPlayerEvents_KeyUpEvent e);
}
