namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the DblClick event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_DblClickEventHandler(object sender, _MediaPlayerEvents_DblClickEvent e);
}
