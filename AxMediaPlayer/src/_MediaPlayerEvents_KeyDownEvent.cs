namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the KeyDown event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is KeyDown, which occurs when the user presses a key.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_KeyDownEvent
	{
		/// <summary>
		/// Key code indicating the key pressed.
		/// </summary>
		public short keyCode;

		/// <summary>
		/// Shift-state indicating the SHIFT, CTRL, and ALT keys.
		/// </summary>
		public short shiftState;

		/// <summary>
		/// Both values are stored as received from the player. They are not translated to Windows
		/// Forms key types or checked.
		/// </summary>
		public _MediaPlayerEvents_KeyDownEvent(short keyCode, short shiftState)
		{
			this.keyCode = keyCode;
			this.shiftState = shiftState;
		}
	}
}
