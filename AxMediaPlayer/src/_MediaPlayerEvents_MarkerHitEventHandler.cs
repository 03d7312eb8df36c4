namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the MarkerHit event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_MarkerHitEventHandler(object sender, _MediaPlayerEvents_MarkerHitEvent e);
}
