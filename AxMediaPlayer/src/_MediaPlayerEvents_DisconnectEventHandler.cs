namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the Disconnect event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_DisconnectEventHandler(object sender, _MediaPlayerEvents_DisconnectEvent e);
}
