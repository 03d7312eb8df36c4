namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the PlayStateChange event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is PlayStateChange, which occurs when the player changes Play state.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_PlayStateChangeEvent
	{
		/// <summary>
		/// Old state.
		/// </summary>
		public int oldState;

		/// <summary>
		/// New Player state.
		/// </summary>
		public int newState;

		/// <summary>
		/// Takes the old state first and the new state second, as ints, with no check that they
		/// differ.
		/// </summary>
		public _MediaPlayerEvents_PlayStateChangeEvent (int oldState, int newState)
		{
			this.oldState = oldState;
			this.newState = newState;
		}
	}
}
