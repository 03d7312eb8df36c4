namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the Buffering event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is Buffering, which occurs when the buffering state 
	/// changes.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_BufferingEvent
	{
		/// <summary>
		/// Value indicating whether buffering started or completed.
		/// </summary>
		public bool start;

		/// <summary>
		/// The single flag tells the start of buffering from its end. It is stored unchanged.
		/// </summary>
		public _MediaPlayerEvents_BufferingEvent(bool start)
		{
			this.start = start;
		}
	}
}
