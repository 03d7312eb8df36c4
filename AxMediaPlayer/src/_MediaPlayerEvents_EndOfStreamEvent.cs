namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the EndOfStream event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is EndOfStream, which is raised when the data stream 
	/// has completed playing.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_EndOfStreamEvent
	{
		/// <summary>
		/// End of stream result.
		/// </summary>
		public int result;

		/// <summary>
		/// Stores the player's result unchanged. No check is made, so any int value passes through.
		/// </summary>
		public _MediaPlayerEvents_EndOfStreamEvent(int result)
		{
			this.result = result;
		}
	}
}
