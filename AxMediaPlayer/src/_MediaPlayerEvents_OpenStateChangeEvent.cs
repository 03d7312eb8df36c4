namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the OpenStateChange event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is OpenStateChange, which occurs when the player’s Open state changes.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_OpenStateChangeEvent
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
		/// Order matters: the first argument is the previous state and the second the new one.
		/// Swapping them reverses the reported transition.
		/// </summary>
		public _MediaPlayerEvents_OpenStateChangeEvent(int oldState, int newState)
		{
			this.oldState = oldState;
			this.newState = newState;
		}
	}
}
