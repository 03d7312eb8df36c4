namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the OpenStateChange event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_OpenStateChangeEventHandler(object sender, _MediaPlayerEvents_OpenStateChangeEvent e);
}
