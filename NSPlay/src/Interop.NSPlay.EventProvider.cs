/*
 * Connects managed handlers to the event connection point of a COM object that is passed in as a
 * connection point container. Each add_ method looks up the connection point if none is held. It
 * then advises a new DNSPlayEvents_SinkHelper that carries just that one delegate, and keeps the
 * helper and its cookie in a shared list. Each remove_ method finds the first helper whose field
 * for that event equals the handler, unadvises its cookie and drops it from the list. When the
 * last helper goes, or when Dispose runs, the connection point is released and both the point and
 * the list are set to null, so the next add looks the point up again. All add, remove and Dispose
 * calls lock the instance, so their changes to the list and the connection point do not
 * interleave.
 */
namespace NSPlay {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Security;
    using System.Threading;


    internal sealed partial class DNSPlayEvents_EventProvider : DNSPlayEvents_Event, IDisposable
    {
        /// <summary>
        /// The COM object's container interface, set once by the constructor. Init asks it for the
        /// connection point whenever m_ConnectionPoint is null. Dispose does not clear it, so the
        /// provider can look the point up again after a release.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Sink helpers advised so far, in the order they were added, each holding its Advise
        /// cookie and one delegate. It is null until the first add and again after the last remove
        /// or Dispose. Init and the release code set and clear it together with m_ConnectionPoint.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Connection point found through the container. Every helper in the list is advised on it.
        /// A null value is the signal each add uses to run Init before advising.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Looks up the connection point for the interface id built from the byte table, then
        /// starts an empty helper list. It is called only from the add methods while the lock is
        /// held, and only when m_ConnectionPoint is null, which in this class also means the
        /// previous list was cleared, so no advised helper is dropped.
        /// </summary>
        private void Init()
        {
            IConnectionPoint pCP = null;
            // The Guid(byte[]) constructor requires exactly 16 bytes and reads the first three
            // groups of the id from the array in little-endian order.
            Guid riid = new Guid(new byte[] { 0x81, 190, 0xc4, 0xe7, 0x60, 0x79, 0xd0, 0x11, 0xb7, 0x27, 0, 170, 0, 180, 0xe2, 0x20 });
            // A failing lookup throws before either field is assigned, so the add that called Init
            // throws, nothing is advised, and the next add tries the lookup again.
            m_ConnectionPointContainer.FindConnectionPoint(ref riid, out pCP);
            m_ConnectionPoint = pCP;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Registers h for KeyDown by advising a separate sink helper on the connection point. Each
        /// call adds exactly one helper, so adding the same handler twice gives two helpers with
        /// two cookies.
        /// </summary>
        public void add_KeyDown(DNSPlayEvents_KeyDownEventHandler h)
        {
            // Locks the instance, the same lock that every add, remove and Dispose takes, so the
            // lazy Init, Advise and the list change run one caller at a time.
            Monitor.Enter(this);
            try
            {
                // This is true on the first add of any event, and on the first add after the last
                // remove or Dispose released the point.
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                // Advise returns the cookie that identifies this subscription, and remove and
                // Dispose pass it back to Unadvise. If Advise throws, the helper is never added to
                // the list, and the finally block still releases the lock.
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                // Only the KeyDown field of this helper is set. remove_KeyDown matches on that
                // field alone, so the removes for other events pass over this helper.
                o.m_KeyDownDelegate = h;
                // From here the list holds the helper, and that is the only place its cookie is
                // kept for a later Unadvise.
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes h from KeyDown. It finds the first helper whose KeyDown delegate equals h,
        /// removes it from the list and unadvises its cookie. A handler that was never added, or a
        /// call while the list is null, changes nothing.
        /// </summary>
        public void remove_KeyDown(DNSPlayEvents_KeyDownEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    // count is read before any removal, so the release test below compares against
                    // the size that still includes the helper being removed.
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        // The do-while is entered only when count is at least 1, so index 0 is
                        // valid on the first pass.
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            // Delegate equality compares the invocation target and method, so a
                            // delegate newly built from the same method and object matches the one
                            // that was added. A null h matches nothing, because null fields are
                            // skipped and a non-null delegate never equals null.
                            if ((helper.m_KeyDownDelegate != null) && helper.m_KeyDownDelegate.Equals(h))
                            {
                                // The helper is taken out of the list before Unadvise, so it is
                                // gone from the list even if Unadvise throws.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // count <= 1 means this was the last helper of any event. Example:
                                // for the list [KeyDown helper, Click helper], count is 2, so
                                // removing the KeyDown helper keeps the point advised for Click. A
                                // later remove_Click then sees count 1 and releases the point.
                                if (count <= 1)
                                {
                                    // IsComObject guards ReleaseComObject, which accepts only
                                    // runtime callable wrappers. Setting both fields to null
                                    // afterwards makes the next add run Init again.
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                // The loop stops after the first match. If the same handler was
                                // added twice, one remove takes off only the earlier helper, and a
                                // second remove is needed for the other.
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a KeyUp handler the same way as add_KeyDown, storing it in the helper's KeyUp
        /// field. Helpers for different events share one connection point and one list.
        /// </summary>
        public void add_KeyUp(DNSPlayEvents_KeyUpEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_KeyUpDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Works like remove_KeyDown but matches only the KeyUp field. A handler added for both
        /// KeyDown and KeyUp has to be removed through each method separately.
        /// </summary>
        public void remove_KeyUp(DNSPlayEvents_KeyUpEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_KeyUpDelegate != null) && helper.m_KeyUpDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                // This cookie is the one Advise returned when add_KeyUp created
                                // the helper.
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a KeyPress handler. If a remove or Dispose released the point, this call first
        /// rebuilds the point and the list through Init.
        /// </summary>
        public void add_KeyPress(DNSPlayEvents_KeyPressEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_KeyPressDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes the first KeyPress helper whose delegate equals h. Example: with helpers
        /// [KeyPress A, KeyPress B] and count 2, removing A unadvises A's cookie, and since 2 is
        /// above 1 the point stays advised for B.
        /// </summary>
        public void remove_KeyPress(DNSPlayEvents_KeyPressEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_KeyPressDelegate != null) && helper.m_KeyPressDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a MouseDown handler with its own helper and cookie. The cookie is stored in
        /// the helper only after Advise returns.
        /// </summary>
        public void add_MouseDown(DNSPlayEvents_MouseDownEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_MouseDownDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Searches from index 0 up to the count taken at entry. Because the loop breaks right
        /// after RemoveAt, it never reads the indices that shift after a removal.
        /// </summary>
        public void remove_MouseDown(DNSPlayEvents_MouseDownEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_MouseDownDelegate != null) && helper.m_MouseDownDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a MouseUp handler. A null h is not rejected: a helper is still advised with a
        /// null MouseUp field, the removes skip that helper, and only Dispose unadvises it.
        /// </summary>
        public void add_MouseUp(DNSPlayEvents_MouseUpEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_MouseUpDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one MouseUp subscription. If the list held only this helper, the connection
        /// point is also released, and the provider returns to the state it had before any add.
        /// </summary>
        public void remove_MouseUp(DNSPlayEvents_MouseUpEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_MouseUpDelegate != null) && helper.m_MouseUpDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a Click handler. Init, Advise and the list update all run under the instance
        /// lock, so a concurrent remove cannot release the point between the lookup and the Advise.
        /// </summary>
        public void add_Click(DNSPlayEvents_ClickEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_ClickDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the first Click helper whose delegate equals h. An empty but non-null list, as
        /// left when Init ran and Advise then threw, skips the loop and changes nothing.
        /// </summary>
        public void remove_Click(DNSPlayEvents_ClickEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_ClickDelegate != null) && helper.m_ClickDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // With count 1 the list is now empty, so the point is released
                                // rather than kept advised with no helpers.
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a DblClick handler in its own helper. The cookie from Advise is what later
        /// lets remove_DblClick or Dispose unadvise it.
        /// </summary>
        public void add_DblClick(DNSPlayEvents_DblClickEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_DblClickDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
        
        /// <summary>
        /// Removes a DblClick subscription. The release test uses the count from entry: for
        /// [DblClick, MouseMove], removing DblClick keeps the point, while for [DblClick] alone the
        /// point is released.
        /// </summary>
        public void remove_DblClick(DNSPlayEvents_DblClickEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_DblClickDelegate != null) && helper.m_DblClickDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a MouseMove handler. Each call grows the shared list by one helper, whether or
        /// not h is already registered.
        /// </summary>
        public void add_MouseMove(DNSPlayEvents_MouseMoveEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_MouseMoveDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Takes off one MouseMove subscription that matches h by delegate equality. If no helper
        /// matches, the loop runs to count and leaves the list and the point unchanged.
        /// </summary>
        public void remove_MouseMove(DNSPlayEvents_MouseMoveEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_MouseMoveDelegate != null) && helper.m_MouseMoveDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a ScriptCommand handler through a new advised helper, looking up the
        /// connection point first if none is held.
        /// </summary>
        public void add_ScriptCommand(DNSPlayEvents_ScriptCommandEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_ScriptCommandDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ScriptCommand helper whose delegate equals h. Because RemoveAt comes
        /// before Unadvise, an exception from Unadvise still leaves the helper out of the list, and
        /// the finally block releases the lock.
        /// </summary>
        public void remove_ScriptCommand(DNSPlayEvents_ScriptCommandEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_ScriptCommandDelegate != null) && helper.m_ScriptCommandDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers an EndOfStream handler. The helper's other delegate fields stay unset, so this
        /// subscription answers only to remove_EndOfStream and Dispose.
        /// </summary>
        public void add_EndOfStream(DNSPlayEvents_EndOfStreamEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_EndOfStreamDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes h from EndOfStream. Helpers for other events are passed over even when they
        /// hold the same delegate object in a different field.
        /// </summary>
        public void remove_EndOfStream(DNSPlayEvents_EndOfStreamEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_EndOfStreamDelegate != null) && helper.m_EndOfStreamDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a Buffering handler. Each registration gets its own cookie, so removing it
        /// later does not touch subscriptions for other events.
        /// </summary>
        public void add_Buffering(DNSPlayEvents_BufferingEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_BufferingDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one Buffering subscription. Example: with [Buffering h, Buffering h], the first
        /// call removes index 0 and keeps the point because count is 2; a second call sees count 1
        /// and releases the point.
        /// </summary>
        public void remove_Buffering(DNSPlayEvents_BufferingEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_BufferingDelegate != null) && helper.m_BufferingDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a Disconnect handler. As with every add, a failing Advise leaves the list as
        /// it was.
        /// </summary>
        public void add_Disconnect(DNSPlayEvents_DisconnectEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_DisconnectDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unadvises the first Disconnect helper whose delegate equals h, and releases the
        /// connection point when that helper was the only one in the list.
        /// </summary>
        public void remove_Disconnect(DNSPlayEvents_DisconnectEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_DisconnectDelegate != null) && helper.m_DisconnectDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a StateChange handler by advising a new helper and appending it to the shared
        /// list.
        /// </summary>
        public void add_StateChange(DNSPlayEvents_StateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_StateChangeDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first StateChange subscription that matches h. When the list is null,
        /// because nothing was added or the point was released, the call does nothing.
        /// </summary>
        public void remove_StateChange(DNSPlayEvents_StateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_StateChangeDelegate != null) && helper.m_StateChangeDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // The release depends on how many helpers were in the list, not on
                                // how many belong to StateChange.
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a MarkerHit handler. The lock is taken before the null test, so two callers
        /// cannot both see a null point and both run Init.
        /// </summary>
        public void add_MarkerHit(DNSPlayEvents_MarkerHitEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_MarkerHitDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one MarkerHit subscription by delegate equality, then clears the point and the
        /// list if no helper of any event is left.
        /// </summary>
        public void remove_MarkerHit(DNSPlayEvents_MarkerHitEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_MarkerHitDelegate != null) && helper.m_MarkerHitDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers an AutoStartFailure handler through its own helper, so the handler can be
        /// removed without affecting handlers for other events.
        /// </summary>
        public void add_AutoStartFailure(DNSPlayEvents_AutoStartFailureEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_AutoStartFailureDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes h from AutoStartFailure. Only the first matching helper is removed, even if
        /// h was registered several times.
        /// </summary>
        public void remove_AutoStartFailure(DNSPlayEvents_AutoStartFailureEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_AutoStartFailureDelegate != null) && helper.m_AutoStartFailureDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a NewStream handler. If the container cannot supply the connection point, Init
        /// throws here and no helper is created.
        /// </summary>
        public void add_NewStream(DNSPlayEvents_NewStreamEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_NewStreamDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first NewStream helper whose delegate equals h, unadvising its cookie and
        /// releasing the point if the list held only that helper.
        /// </summary>
        public void remove_NewStream(DNSPlayEvents_NewStreamEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_NewStreamDelegate != null) && helper.m_NewStreamDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a Warning handler by advising a new helper and keeping its cookie in the list.
        /// </summary>
        public void add_Warning(DNSPlayEvents_WarningEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_WarningDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes h from Warning. Delegate equality means a handler built again from the same
        /// method and target still finds the subscription.
        /// </summary>
        public void remove_Warning(DNSPlayEvents_WarningEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_WarningDelegate != null) && helper.m_WarningDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers an Error handler. If a handler for another event is already registered, the
        /// same connection point is reused and Init does not run.
        /// </summary>
        public void add_Error(DNSPlayEvents_ErrorEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_ErrorDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one Error subscription. Example: with [Click, Error] and count 2, the Error
        /// helper at index 1 is found on the second pass and unadvised, and Click keeps the point.
        /// </summary>
        public void remove_Error(DNSPlayEvents_ErrorEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_ErrorDelegate != null) && helper.m_ErrorDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers an OpenStateChange handler with its own helper and cookie on the shared
        /// connection point.
        /// </summary>
        public void add_OpenStateChange(DNSPlayEvents_OpenStateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_OpenStateChangeDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first OpenStateChange helper whose delegate equals h. A handler that is not
        /// registered leaves everything unchanged.
        /// </summary>
        public void remove_OpenStateChange(DNSPlayEvents_OpenStateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_OpenStateChangeDelegate != null) && helper.m_OpenStateChangeDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Registers a PlayStateChange handler. Like every add, it holds the instance lock from the
        /// Init check through to the list append.
        /// </summary>
        public void add_PlayStateChange(DNSPlayEvents_PlayStateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    this.Init();
                }
                DNSPlayEvents_SinkHelper o = new DNSPlayEvents_SinkHelper();
                int pdwCookie = 0;
                m_ConnectionPoint.Advise(o, out pdwCookie);
                o.m_dwCookie = pdwCookie;
                o.m_PlayStateChangeDelegate = h;
                m_aEventSinkHelpers.Add(o);
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes h from PlayStateChange. When this was the last helper, the connection point
        /// wrapper is released and both fields return to null.
        /// </summary>
        public void remove_PlayStateChange(DNSPlayEvents_PlayStateChangeEventHandler h)
        {
            Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    int index = 0;
                    if (0 < count)
                    {
                        do
                        {
                            DNSPlayEvents_SinkHelper helper = (DNSPlayEvents_SinkHelper)m_aEventSinkHelpers[index];
                            if ((helper.m_PlayStateChangeDelegate != null) && helper.m_PlayStateChangeDelegate.Equals(h))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // With count at most 1, the list held only this helper, so
                                // releasing the point here cannot strand another subscription.
                                if (count <= 1)
                                {
                                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index++;
                        }
                        while (index < count);
                    }
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Keeps the object as a connection point container without contacting the connection point
        /// yet; the lookup waits for the first add. The cast throws InvalidCastException if the
        /// object does not support the interface. A null argument is stored as null and only fails
        /// when the first add calls Init.
        /// </summary>
        public DNSPlayEvents_EventProvider(object ConnectionPointContainerObject)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)ConnectionPointContainerObject;
        }
        #region IDisposable Members

        /// <summary>
        /// Unadvises every sink and releases the connection point now, on the caller's thread.
        /// </summary>
        public void Dispose()
        {
            // The cleanup runs first, and finalization is suppressed only afterwards, so the
            // garbage collector does not run the finalizer for this instance.
            Monitor.Enter(this);
            try
            {
                // A null point means nothing is advised, either because nothing was added or
                // because the last remove or an earlier Dispose already released it, so a second
                // Dispose skips this block.
                if (m_ConnectionPoint != null)
                {
                    // Unadvises every helper whatever event it carries, including helpers whose
                    // delegate is null. The list is not changed during the loop, so the
                    // enumeration stays valid.
                    foreach (DNSPlayEvents_SinkHelper helper in m_aEventSinkHelpers)
                    {
                        m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                    }
                    // Releases the wrapper and clears both fields, as the last remove does.
                    // m_ConnectionPointContainer is kept, so a later add would run Init and advise
                    // again.
                    if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
                }
            }
            finally
            {
                Monitor.Exit(this);
            }
            GC.SuppressFinalize(this);
        }

        #endregion
    }

}
