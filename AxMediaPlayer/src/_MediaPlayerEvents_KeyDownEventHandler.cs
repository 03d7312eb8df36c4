namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the KeyDown event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_KeyDownEventHandler(object sender, _MediaPlayerEvents_KeyDownEvent e);
}
