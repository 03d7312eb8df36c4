namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the EndOfStream event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_EndOfStreamEventHandler(object sender, _MediaPlayerEvents_EndOfStreamEvent e);
}
