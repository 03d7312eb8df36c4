namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the PlayStateChange event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_PlayStateChangeEventHandler(object sender, _MediaPlayerEvents_PlayStateChangeEvent e);
}
