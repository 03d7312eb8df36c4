namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the PositionChange event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_PositionChangeEventHandler(object sender, _MediaPlayerEvents_PositionChangeEvent e);
}
