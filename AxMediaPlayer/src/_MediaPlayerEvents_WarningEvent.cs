using System;
namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the Warning event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is Warning, which occurs when the player encounters a nonfatal error.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_WarningEvent
	{
		/// <summary>
		/// Value indicating the type of warning.
		/// </summary>
		public int warningType;

		/// <summary>
		/// Additional value accompanying the warning.
		/// </summary>
		public int param;

		/// <summary>
		/// Description of the warning.
		/// </summary>
		public String description;

		/// <summary>
		/// Stores the type, its extra value and the text unchanged. Description is not checked, so
		/// a null or empty string reaches handlers as is.
		/// </summary>
		public _MediaPlayerEvents_WarningEvent(int warningType, int param, String description)
		{
			this.warningType = warningType;
			this.param = param;
			this.description = description;
		}
	}
}
