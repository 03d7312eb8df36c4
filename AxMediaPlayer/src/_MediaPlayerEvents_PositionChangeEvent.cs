using System;
namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the PositionChange event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is PositionChange, which occurs when the current position changes.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_PositionChangeEvent
	{
		/// <summary>
		/// Double value indicating the old position.
		/// </summary>
		public double oldPosition;

		/// <summary>
		/// Double value indicating the new position.
		/// </summary>
		public double newPosition;

		/// <summary>
		/// Takes the old position, then the new one, as doubles, and stores them unchanged. For a
		/// jump from 30.0 to 12.5, oldPosition is 30.0 and newPosition is 12.5.
		/// </summary>
		public _MediaPlayerEvents_PositionChangeEvent(double oldPosition, double newPosition)
		{
			this.oldPosition = oldPosition;
			this.newPosition = newPosition;
		}
	}
}
