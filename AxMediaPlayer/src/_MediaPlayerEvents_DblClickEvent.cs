namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the DblClick event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is DblClick, which occurs when the user double-clicks the media player object.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_DblClickEvent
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
		/// X location of the mouse pointer, in MediaPlayer object coordinates.
		/// </summary>
		public int x;

		/// <summary>
		/// Y location of the mouse pointer, in MediaPlayer object coordinates.
		/// </summary>
		public int y;

		/// <summary>
		/// Same four values as the Click data, stored unchanged. Here x and y are in MediaPlayer
		/// object coordinates and are not adjusted for the hosting form.
		/// </summary>
		public _MediaPlayerEvents_DblClickEvent(short button, short shiftState, int x, int y)
		{
			this.button = button;
			this.shiftState = shiftState;
			this.x = x;
			this.y = y;
		}
	}
}
