using MediaPlayer;
namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the ReadyStateChange event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is ReadyStateChange, which occurs when the player changes 
	/// the ReadyState property.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_ReadyStateChangeEvent
	{
		/// <summary>
		/// Ready state for the Windows Media Player object.
		/// </summary>
		public ReadyStateConstants readyState;

		/// <summary>
		/// Keeps the ReadyStateConstants value as passed. Enum values outside the defined names are
		/// not rejected.
		/// </summary>
		public _MediaPlayerEvents_ReadyStateChangeEvent(ReadyStateConstants readyState)
		{
			this.readyState = readyState;
		}
	}
}
