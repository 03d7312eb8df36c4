namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the Click event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is Click, which occurs when the user presses and 
	/// releases a mouse button over the media player object.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_ClickEvent
	{
		/// <summary>
		/// An integer containing the state of the mouse buttons.
		/// </summary>
		public short button;

		/// <summary>
		/// An integer containing the state of the SHIFT, CTRL, and ALT keys.
		/// </summary>
		public short shiftState;

		/// <summary>
		/// X location of the mouse pointer in player coordinates.
		/// </summary>
		public int x;

		/// <summary>
		/// Y location of the mouse pointer in player coordinates.
		/// </summary>
		public int y;

		/// <summary>
		/// Copies button, shift state and position in player coordinates unchanged, with no range
		/// checks. The fields stay public and writable after construction.
		/// </summary>
		public _MediaPlayerEvents_ClickEvent(short button, short shiftState, int x, int y)
		{
			this.button = button;
			this.shiftState = shiftState;
			this.x = x;
			this.y = y;
		}
	}
}
