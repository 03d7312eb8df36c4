namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the Click event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_ClickEventHandler(object sender, _MediaPlayerEvents_ClickEvent e);
}
