/*
 * Receives the player's event notifications through the DNSPlayEvents interface and forwards each
 * one to a matching delegate field. Each callback checks its own field; if it is null the
 * notification is dropped, otherwise the delegate runs with the same arguments in the same order.
 * The delegate fields and the cookie are public, so code elsewhere can attach handlers and record
 * state here; this class only reads the delegates and clears everything in its constructor.
 */
namespace NSPlay
{
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    /// <summary>
    /// FHidden marks the type as hidden to type library browsers, and ClassInterfaceType.None stops
    /// a class interface from being generated, so COM callers see the object only through the
    /// interfaces it implements, here DNSPlayEvents.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class DNSPlayEvents_SinkHelper : DNSPlayEvents
    {
        
        /// <summary>
        /// One delegate field per callback, each holding the handler for the method of the matching
        /// name; a null field means nobody listens to that event, and since these are delegates,
        /// combining several handlers into one field runs them all on a single notification.
        /// </summary>
        public DNSPlayEvents_KeyDownEventHandler m_KeyDownDelegate;
        
        public DNSPlayEvents_KeyUpEventHandler m_KeyUpDelegate;
        
        public DNSPlayEvents_KeyPressEventHandler m_KeyPressDelegate;
        
        public DNSPlayEvents_MouseDownEventHandler m_MouseDownDelegate;
        
        public DNSPlayEvents_MouseUpEventHandler m_MouseUpDelegate;
        
        public DNSPlayEvents_ClickEventHandler m_ClickDelegate;
        
        public DNSPlayEvents_DblClickEventHandler m_DblClickDelegate;
        
        public DNSPlayEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        
        public DNSPlayEvents_ScriptCommandEventHandler m_ScriptCommandDelegate;
        
        public DNSPlayEvents_EndOfStreamEventHandler m_EndOfStreamDelegate;
        
        public DNSPlayEvents_BufferingEventHandler m_BufferingDelegate;
        
        public DNSPlayEvents_DisconnectEventHandler m_DisconnectDelegate;
        
        public DNSPlayEvents_StateChangeEventHandler m_StateChangeDelegate;
        
        public DNSPlayEvents_MarkerHitEventHandler m_MarkerHitDelegate;
        
        public DNSPlayEvents_AutoStartFailureEventHandler m_AutoStartFailureDelegate;
        
        public DNSPlayEvents_NewStreamEventHandler m_NewStreamDelegate;
        
        public DNSPlayEvents_WarningEventHandler m_WarningDelegate;
        
        public DNSPlayEvents_ErrorEventHandler m_ErrorDelegate;
        
        public DNSPlayEvents_OpenStateChangeEventHandler m_OpenStateChangeDelegate;
        
        public DNSPlayEvents_PlayStateChangeEventHandler m_PlayStateChangeDelegate;
        
        /// <summary>
        /// Starts at zero in the constructor; it is public so that code outside the class can store
        /// a number alongside the handlers, and no method here reads it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Same shape as every callback below: read the field, and only if it is non-null invoke it
        /// with the untouched arguments; there is no else branch, so a missing handler is not an
        /// error and the caller gets no indication either way.
        /// </summary>
        public void KeyDown(short a, short b)
        {
            if ((this.m_KeyDownDelegate != null))
            {
                this.m_KeyDownDelegate(a, b);
                // This return ends the method just as falling off the end would, so both paths
                // leave without a result.
                return;
            }
        }
        
        public void KeyUp(short a, short b)
        {
            if ((this.m_KeyUpDelegate != null))
            {
                this.m_KeyUpDelegate(a, b);
                return;
            }
        }
        
        public void KeyPress(short a)
        {
            if ((this.m_KeyPressDelegate != null))
            {
                this.m_KeyPressDelegate(a);
                return;
            }
        }
        
        /// <summary>
        /// The four mouse callbacks and Click and DblClick share the signature of two shorts then
        /// two ints, forwarded as a, b, c, d without any conversion between the two widths.
        /// </summary>
        public void MouseDown(short a, short b, int c, int d)
        {
            if ((this.m_MouseDownDelegate != null))
            {
                this.m_MouseDownDelegate(a, b, c, d);
                return;
            }
        }
        
        public void MouseUp(short a, short b, int c, int d)
        {
            if ((this.m_MouseUpDelegate != null))
            {
                this.m_MouseUpDelegate(a, b, c, d);
                return;
            }
        }
        
        public void Click(short a, short b, int c, int d)
        {
            if ((this.m_ClickDelegate != null))
            {
                this.m_ClickDelegate(a, b, c, d);
                return;
            }
        }
        
        public void DblClick(short a, short b, int c, int d)
        {
            if ((this.m_DblClickDelegate != null))
            {
                this.m_DblClickDelegate(a, b, c, d);
                return;
            }
        }
        
        public void MouseMove(short a, short b, int c, int d)
        {
            if ((this.m_MouseMoveDelegate != null))
            {
                this.m_MouseMoveDelegate(a, b, c, d);
                return;
            }
        }
        
        /// <summary>
        /// Both strings go to the handler as received, including null or empty ones, since nothing
        /// here inspects them.
        /// </summary>
        public void ScriptCommand(string a, string b)
        {
            if ((this.m_ScriptCommandDelegate != null))
            {
                this.m_ScriptCommandDelegate(a, b);
                return;
            }
        }
        
        public void EndOfStream(int a)
        {
            if ((this.m_EndOfStreamDelegate != null))
            {
                this.m_EndOfStreamDelegate(a);
                return;
            }
        }
        
        /// <summary>
        /// The single bool is passed through as is; this wrapper keeps no record of the last value
        /// it saw.
        /// </summary>
        public void Buffering(bool a)
        {
            if ((this.m_BufferingDelegate != null))
            {
                this.m_BufferingDelegate(a);
                return;
            }
        }
        
        public void Disconnect(int a)
        {
            if ((this.m_DisconnectDelegate != null))
            {
                this.m_DisconnectDelegate(a);
                return;
            }
        }
        
        public void StateChange(int a, int b)
        {
            if ((this.m_StateChangeDelegate != null))
            {
                this.m_StateChangeDelegate(a, b);
                return;
            }
        }
        
        public void MarkerHit(int a)
        {
            if ((this.m_MarkerHitDelegate != null))
            {
                this.m_MarkerHitDelegate(a);
                return;
            }
        }
        
        public void AutoStartFailure(int a)
        {
            if ((this.m_AutoStartFailureDelegate != null))
            {
                this.m_AutoStartFailureDelegate(a);
                return;
            }
        }
        
        /// <summary>
        /// NewStream and Error take no arguments, so their handlers learn only that the event
        /// fired.
        /// </summary>
        public void NewStream()
        {
            if ((this.m_NewStreamDelegate != null))
            {
                this.m_NewStreamDelegate();
                return;
            }
        }
        
        /// <summary>
        /// Warning is the one callback mixing numbers and text; c may be any string, and it reaches
        /// the handler unchanged after the two ints.
        /// </summary>
        public void Warning(int a, int b, string c)
        {
            if ((this.m_WarningDelegate != null))
            {
                this.m_WarningDelegate(a, b, c);
                return;
            }
        }
        
        public void Error()
        {
            if ((this.m_ErrorDelegate != null))
            {
                this.m_ErrorDelegate();
                return;
            }
        }
        
        public void OpenStateChange(int a, int b)
        {
            if ((this.m_OpenStateChangeDelegate != null))
            {
                this.m_OpenStateChangeDelegate(a, b);
                return;
            }
        }
        
        /// <summary>
        /// Like OpenStateChange, this forwards two ints in their given order; the handler must know
        /// which is which, as no names or checks are applied here.
        /// </summary>
        public void PlayStateChange(int a, int b)
        {
            if ((this.m_PlayStateChangeDelegate != null))
            {
                this.m_PlayStateChangeDelegate(a, b);
                return;
            }
        }
        
        /// <summary>
        /// Internal, so only code in the same assembly can create the sink, which keeps creation
        /// and the attaching of delegates in that assembly's hands.
        /// </summary>
        internal DNSPlayEvents_SinkHelper()
        {
            // The explicit assignments set the same zero and null values fields already hold by
            // default, so a new sink starts with no handlers and forwards nothing until a field is
            // set.
            this.m_dwCookie = 0;
            this.m_KeyDownDelegate = null;
            this.m_KeyUpDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_MouseUpDelegate = null;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_ScriptCommandDelegate = null;
            this.m_EndOfStreamDelegate = null;
            this.m_BufferingDelegate = null;
            this.m_DisconnectDelegate = null;
            this.m_StateChangeDelegate = null;
            this.m_MarkerHitDelegate = null;
            this.m_AutoStartFailureDelegate = null;
            this.m_NewStreamDelegate = null;
            this.m_WarningDelegate = null;
            this.m_ErrorDelegate = null;
            this.m_OpenStateChangeDelegate = null;
            this.m_PlayStateChangeDelegate = null;
        }
    }
}
