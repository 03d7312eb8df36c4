namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the KeyPress event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is KeyPress, which occurs when the user presses a key.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_KeyPressEvent
	{
		/// <summary>
		/// Value containing the keyboard code corresponding to the key pressed.
		/// </summary>
		public short characterCode;

		/// <summary>
		/// Stores the character code as a short, exactly as received. No conversion to char is
		/// made.
		/// </summary>
		public _MediaPlayerEvents_KeyPressEvent(short characterCode)
		{
			this.characterCode = characterCode;
		}
	}
}
