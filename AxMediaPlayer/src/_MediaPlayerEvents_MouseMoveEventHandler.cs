namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the MouseMove event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_MouseMoveEventHandler(object sender, _MediaPlayerEvents_MouseMoveEvent e);
}
