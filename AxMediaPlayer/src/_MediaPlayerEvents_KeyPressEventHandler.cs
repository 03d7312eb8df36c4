namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the KeyPress event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_KeyPressEventHandler(object sender, _MediaPlayerEvents_KeyPressEvent e);
}
