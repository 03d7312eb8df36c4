#pragma warning disable 0108

namespace AMovie {
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None stops COM interop from generating a class interface, so COM clients
    /// reach this object only through the interfaces it implements. FHidden marks the type as
    /// hidden in a type library.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class DActiveMovieEvents2_SinkHelper : DActiveMovieEvents2 
    {
        /// <summary>
        /// Each field is invoked by the method of the same event name, and a null field means that
        /// event is dropped. The fields are public, so any code holding the helper can replace or
        /// combine handlers directly.
        /// </summary>
        public DActiveMovieEvents2_StateChangeEventHandler m_StateChangeDelegate;
        public DActiveMovieEvents2_PositionChangeEventHandler m_PositionChangeDelegate;
        public DActiveMovieEvents2_TimerEventHandler m_TimerDelegate;
        public DActiveMovieEvents2_OpenCompleteEventHandler m_OpenCompleteDelegate;
        public DActiveMovieEvents2_ClickEventHandler m_ClickDelegate;
        public DActiveMovieEvents2_DblClickEventHandler m_DblClickDelegate;
        public DActiveMovieEvents2_KeyDownEventHandler m_KeyDownDelegate;
        public DActiveMovieEvents2_KeyUpEventHandler m_KeyUpDelegate;
        public DActiveMovieEvents2_KeyPressEventHandler m_KeyPressDelegate;
        public DActiveMovieEvents2_MouseDownEventHandler m_MouseDownDelegate;
        public DActiveMovieEvents2_MouseMoveEventHandler m_MouseMoveDelegate;
        public DActiveMovieEvents2_MouseUpEventHandler m_MouseUpDelegate;
        public DActiveMovieEvents2_ErrorEventHandler m_ErrorDelegate;
        public DActiveMovieEvents2_DisplayModeChangeEventHandler m_DisplayModeChangeDelegate;
        public DActiveMovieEvents2_ReadyStateChangeEventHandler m_ReadyStateChangeDelegate;
        public DActiveMovieEvents2_ScriptCommandEventHandler m_ScriptCommandDelegate;

        /// <summary>
        /// The constructor sets this to zero, and no other code in this class reads or writes it.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Both values go straight to the handler; with no handler the call is a no-op.
        /// </summary>
        public void StateChange(int a, int b ) 
        {
            if (m_StateChangeDelegate != null) 
            {
                m_StateChangeDelegate(a, b ); 
                return ; 
            }
        }
        public void PositionChange(double a, double b ) 
        {
            if (m_PositionChangeDelegate != null) 
            {
                m_PositionChangeDelegate(a, b ); 
                return ; 
            }
        }
        public void Timer() 
        {
            if (m_TimerDelegate != null) 
            {
                m_TimerDelegate(); 
                return ; 
            }
        }
        public void OpenComplete() 
        {
            if (m_OpenCompleteDelegate != null) 
            {
                m_OpenCompleteDelegate(); 
                return ; 
            }
        }
        public void Click() 
        {
            if (m_ClickDelegate != null) 
            {
                m_ClickDelegate(); 
                return ; 
            }
        }
        public void DblClick() 
        {
            if (m_DblClickDelegate != null) 
            {
                m_DblClickDelegate(); 
                return ; 
            }
        }
        /// <summary>
        /// The handler gets a by reference, so if it assigns a, for example changing 65 to 0, the
        /// caller of KeyDown sees 0. With no handler, a keeps its incoming value.
        /// </summary>
        public void KeyDown(ref short a,short b ) 
        {
            if (m_KeyDownDelegate != null) 
            {
                m_KeyDownDelegate(ref a,b ); 
                return ; 
            }
        }
        public void KeyUp(ref short a,short b ) 
        {
            if (m_KeyUpDelegate != null) 
            {
                m_KeyUpDelegate(ref a,b ); 
                return ; 
            }
        }
        /// <summary>
        /// KeyPress has only the by-reference key value, so a handler can rewrite it the same way
        /// as in KeyDown.
        /// </summary>
        public void KeyPress(ref short a ) 
        {
            if (m_KeyPressDelegate != null) 
            {
                m_KeyPressDelegate(ref a ); 
                return ; 
            }
        }
        public void MouseDown(short a,short b,int c,int d ) 
        {
            if (m_MouseDownDelegate != null) 
            {
                m_MouseDownDelegate(a,b,c,d ); 
                return ; 
            }
        }
        public void MouseMove(short a,short b,int c,int d ) 
        {
            if (m_MouseMoveDelegate != null) 
            {
                m_MouseMoveDelegate(a,b,c,d ); 
                return ; 
            }
        }
        public void MouseUp(short a,short b,int c,int d ) 
        {
            if (m_MouseUpDelegate != null) 
            {
                m_MouseUpDelegate(a,b,c,d ); 
                return ; 
            }
        }
        /// <summary>
        /// d is passed by reference, so a handler that sets it to true or false hands that value
        /// back to the caller. With no handler, d keeps whatever the caller passed in.
        /// </summary>
        public void Error(short a,string b,string c,ref bool d ) 
        {
            if (m_ErrorDelegate != null) 
            {
                m_ErrorDelegate(a,b,c,ref d ); 
                return ; 
            }
        }
        public void DisplayModeChange() 
        {
            if (m_DisplayModeChangeDelegate != null) 
            {
                m_DisplayModeChangeDelegate(); 
                return ; 
            }
        }
        /// <summary>
        /// The ReadyStateConstants value is passed unchanged.
        /// </summary>
        public void ReadyStateChange(ReadyStateConstants a ) 
        {
            if (m_ReadyStateChangeDelegate != null) 
            {
                m_ReadyStateChangeDelegate(a ); 
                return ; 
            }
        }
        public void ScriptCommand(string a,string b ) 
        {
            if (m_ScriptCommandDelegate != null) 
            {
                m_ScriptCommandDelegate(a,b ); 
                return ; 
            }
        }

        /// <summary>
        /// The constructor sets the cookie to 0 and every delegate to null, which are also the
        /// fields' default values. A new helper therefore ignores every event until someone assigns
        /// a handler.
        /// </summary>
        internal DActiveMovieEvents2_SinkHelper() {
            m_dwCookie = 0; 
            m_StateChangeDelegate = null;
            m_PositionChangeDelegate = null;
            m_TimerDelegate = null;
            m_OpenCompleteDelegate = null;
            m_ClickDelegate = null;
            m_DblClickDelegate = null;
            m_KeyDownDelegate = null;
            m_KeyUpDelegate = null;
            m_KeyPressDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseUpDelegate = null;
            m_ErrorDelegate = null;
            m_DisplayModeChangeDelegate = null;
            m_ReadyStateChangeDelegate = null;
            m_ScriptCommandDelegate = null;
        }
    }
}
