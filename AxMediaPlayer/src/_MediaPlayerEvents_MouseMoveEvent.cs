namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the MouseMove event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is MouseMove, which occurs when mouse pointer is moved over the media player object.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_MouseMoveEvent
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
		/// Stores the four values as received. No conversion happens here, so x and y stay in
		/// player coordinates, and handlers that need form coordinates must map them.
		/// </summary>
		public _MediaPlayerEvents_MouseMoveEvent(short button, short shiftState, int x, int y)
		{
			this.button = button;
			this.shiftState = shiftState;
			this.x = x;
			this.y = y;
		}
	}
}
