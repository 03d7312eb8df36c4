namespace AxMediaPlayer
{
	/// <summary>
	/// Represents the method that handles the ScriptCommand event of a Windows Media Player object.
	/// </summary>
	public delegate void _MediaPlayerEvents_ScriptCommandEventHandler(object sender, _MediaPlayerEvents_ScriptCommandEvent e);
}
