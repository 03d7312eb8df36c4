namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the Warning event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_WarningEventHandler(object sender, _MediaPlayerEvents_WarningEvent e);
}
