namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the DVDNotify event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is DVDNotify, which is raised when there is a 
	/// change in DVD playback.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_DVDNotifyEvent
	{
		/// <summary>
		/// Event code that best describes the event.
		/// </summary>
		public int eventCode;

		/// <summary>
		/// Event parameter whose content is determined by the value of the 
		/// EventCode parameter.
		/// </summary>
		public int eventParam1;

		/// <summary>
		/// Event parameter whose content is determined by the value of the 
		/// EventCode parameter.
		/// </summary>
		public int eventParam2;

		/// <summary>
		/// Copies the three values as given, with no range checks. How eventParam1 and eventParam2
		/// read depends on eventCode, so keep all three together.
		/// </summary>
		public _MediaPlayerEvents_DVDNotifyEvent(int eventCode, int eventParam1, int eventParam2)
		{
			this.eventCode = eventCode;
			this.eventParam1 = eventParam1;
			this.eventParam2 = eventParam2;
		}
	}
}
