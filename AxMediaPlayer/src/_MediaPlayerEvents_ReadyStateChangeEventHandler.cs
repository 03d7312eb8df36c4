namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the ReadyStateChange event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_ReadyStateChangeEventHandler(object sender, _MediaPlayerEvents_ReadyStateChangeEvent e);
}
