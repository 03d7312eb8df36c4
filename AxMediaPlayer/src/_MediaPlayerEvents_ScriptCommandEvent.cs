using System;
namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the ScriptCommand event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is ScriptCommand, which occurs when the player encounters a script command.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_ScriptCommandEvent
	{
		/// <summary>
		/// A string value containing the name of the script command.
		/// </summary>
		public String scType;

		/// <summary>
		/// A string value containing the parameter for the script command.
		/// </summary>
		public String param;

		/// <summary>
		/// Both strings are stored as given. Null or empty values are not replaced, so handlers
		/// must expect either in scType and param.
		/// </summary>
		public _MediaPlayerEvents_ScriptCommandEvent(String scType, String param)
		{
			this.scType = scType;
			this.param = param;
		}
	}
}
