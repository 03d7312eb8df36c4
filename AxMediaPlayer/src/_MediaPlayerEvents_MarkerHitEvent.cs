namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the MarkerHit event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is MarkerHit, which occurs when the player encounters a marker.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_MarkerHitEvent
	{
		/// <summary>
		/// The number of the marker that was reached.
		/// </summary>
		public int markerNum;

		/// <summary>
		/// Stores the marker number as given. No check is made that it is positive or in range.
		/// </summary>
		public _MediaPlayerEvents_MarkerHitEvent(int markerNum)
		{
			this.markerNum = markerNum;
		}
	}
}
