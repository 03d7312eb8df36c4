/*
 * Under the provider's lock, each sink still in the list is unadvised by its cookie, the
 * connection point's runtime wrapper is released and both fields are nulled. A provider whose
 * connection point is already null skips all of it, so a second Dispose does nothing.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;

namespace MediaPlayer
{
	// The halves of the event providers that Dispose calls: unadvise every sink still advised and
	// release the connection point, returning the provider to its state before the first add.

	internal sealed partial class _IAsyncPProtEvents_EventProvider
	{
		private void ReleaseConnectionPoint()
		{
			lock (this)
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_IAsyncPProtEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					// IsComObject guards ReleaseComObject, which throws ArgumentException for an
					// object that is not a COM wrapper; the released wrapper is then dropped so
					// nothing calls through it again.
					if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
					m_aEventSinkHelpers = null;
				}
			}
		}
	}

	internal sealed partial class _IRadioPlayerEvents_EventProvider
	{
		private void ReleaseConnectionPoint()
		{
			lock (this)
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_IRadioPlayerEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
					m_aEventSinkHelpers = null;
				}
			}
		}
	}

	internal sealed partial class _IRadioViewEvents_EventProvider
	{
		private void ReleaseConnectionPoint()
		{
			lock (this)
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_IRadioViewEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
					m_aEventSinkHelpers = null;
				}
			}
		}
	}
}
