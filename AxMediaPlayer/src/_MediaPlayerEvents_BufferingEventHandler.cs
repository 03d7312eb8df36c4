namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the Buffering event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_BufferingEventHandler(object sender, _MediaPlayerEvents_BufferingEvent e);
}
