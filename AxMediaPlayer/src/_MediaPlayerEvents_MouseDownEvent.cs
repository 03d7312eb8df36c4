namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the MouseDown event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is MouseDown, which occurs when the user presses a mouse button.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_MouseDownEvent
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
		/// Same layout as the MouseMove data. Values are copied without checks, and a new instance
		/// is made for each notification, so editing a field affects only that call.
		/// </summary>
		public _MediaPlayerEvents_MouseDownEvent(short button, short shiftState, int x, int y)
		{
			this.button = button;
			this.shiftState = shiftState;
			this.x = x;
			this.y = y;
		}
	}
}
