namespace AxMediaPlayer
{
	/// <summary>
	///    This class provides data for the Disconnect event.
	/// </summary>
	/// <remarks>
	/// <para>
	/// The event in this case is Disconnect, which occurs when a network source 
	/// has been disconnected.
	/// </para>
	/// </remarks>
	public class _MediaPlayerEvents_DisconnectEvent
	{
		/// <summary>
		/// Network source disconnect result.
		/// </summary>
		public int result;

		/// <summary>
		/// Stores the network disconnect result as received, without interpreting or checking its
		/// value.
		/// </summary>
		public _MediaPlayerEvents_DisconnectEvent(int result)
		{
			this.result = result;
		}
	}
}
