namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the KeyUp event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is KeyUp, which occurs when the user releases a key.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_KeyUpEvent
	{
		/// <summary>
		/// Key code indicating the key released.
		/// </summary>
		public short keyCode;

		/// <summary>
		/// Shift-state indicating the SHIFT, CTRL, and ALT keys.
		/// </summary>
		public short shiftState;

		/// <summary>
		/// Holds the same data as KeyDown, stored as received, so handlers can pair a press with
		/// its release by keyCode.
		/// </summary>
		public _MediaPlayerEvents_KeyUpEvent(short keyCode, short shiftState)
		{
			this.keyCode = keyCode;
			this.shiftState = shiftState;
		}
	}
}
