namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the DVDNotify event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_DVDNotifyEventHandler(object sender, _MediaPlayerEvents_DVDNotifyEvent e);
}
