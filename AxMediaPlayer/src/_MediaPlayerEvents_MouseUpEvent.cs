namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the MouseUp event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is MouseUp, which occurs when the user releases a mouse button.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_MouseUpEvent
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
		/// Matches MouseDown field for field, so a handler can compare a press with its release.
		/// All four values are stored exactly as the player sent them.
		/// </summary>
		public _MediaPlayerEvents_MouseUpEvent(short button, short shiftState, int x, int y)
		{
			this.button = button;
			this.shiftState = shiftState;
			this.x = x;
			this.y = y;
		}
	}
}
