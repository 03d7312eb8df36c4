/*
 * Declares the .NET side of a COM control's interop surface: two appearance and border enums, two
 * dispatch-only event interfaces, one delegate type per method of the second interface, and a
 * two-value display-mode enum. The COM object raises an event by calling IDispatch::Invoke with a
 * DISPID, and the runtime routes that call to the interface method with the matching DispId. The
 * delegates copy those method signatures, including by-ref parameters, so a handler can be given
 * the same arguments the COM side sent. None of these types holds state, and no order of calls is
 * needed among them.
 */
namespace AMovie
{
    using System.Runtime.InteropServices;

    /// <summary>
    ///Flat/Full (3D)
    ///</summary>
    public enum AppearanceConstants
    {

        /// <summary>
        ///Flat (no border)
        ///</summary>
        amvFlat = 0,

        /// <summary>
        ///Full (3D)
        ///</summary>
        amv3D = 1,
    }

    /// <summary>
    ///None/Single
    ///</summary>
    public enum BorderStyleConstants
    {

        /// <summary>
        ///None (borderless)
        ///</summary>
        amvNone = 0,

        /// <summary>
        ///Single border
        ///</summary>
        amvFixedSingle = 1,
    }

    /// <summary>
    /// Dispatch-only event interface: because it is InterfaceIsIDispatch and ComImport, calls reach
    /// a sink by DISPID through IDispatch::Invoke, not by vtable slot. Method order and method
    /// names here can change without effect, but every DispId must stay equal to the number the COM
    /// source sends, or that event lands on the wrong method or none. Negative ids -600 to -607 are
    /// the standard OLE stock DISPIDs for click, double click, key and mouse events; 1, 2, 3, 50
    /// and 999 belong to this control. The Guid is the identity a sink gives when it connects, so
    /// it must not change.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.Guid("05589FA3-C356-11CE-BF01-00AA0055595A")]
    [ComImport()]
    public interface DActiveMovieEvents
    {

        /// <summary>
        ///StateChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void StateChange(
            int oldState, 
            int newState);

        /// <summary>
        ///PositionChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void PositionChange(
            [System.Runtime.InteropServices.InAttribute()] double oldPosition, 
            [System.Runtime.InteropServices.InAttribute()] double newPosition);

        /// <summary>
        ///Timer
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Timer();

        /// <summary>
        ///OpenComplete
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void OpenComplete();

        /// <summary>
        ///Click
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-600)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Click();

        /// <summary>
        ///DblClick
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-601)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DblClick();

        /// <summary>
        ///KeyDown
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-602)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyDown(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyCode, 
            short Shift);

        /// <summary>
        ///KeyUp
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-604)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyUp(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyCode, 
            short Shift);

        /// <summary>
        ///KeyPress
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-603)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyPress(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyAscii);

        /// <summary>
        ///MouseDown
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-605)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseDown(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        /// <summary>
        ///MouseMove
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-606)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseMove(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        /// <summary>
        ///MouseUp
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-607)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseUp(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        /// <summary>
        ///Error
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(999)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Error(
            [System.Runtime.InteropServices.InAttribute()] short SCode, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Description, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Source, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool CancelDisplay);
    }

    /// <summary>
    /// Second dispatch event interface, with its own Guid, so a connection made for it is separate
    /// from one made for the first interface. It repeats all thirteen methods of the first with the
    /// same DispIds and adds three: DisplayModeChange (51), ScriptCommand (52) and ReadyStateChange
    /// (-609, the standard OLE ready-state DISPID). KeyCode, KeyAscii and CancelDisplay are In/Out
    /// by ref, so a value written by the sink goes back to the COM caller when the call returns.
    /// For example, a KeyPress handler that sets KeyAscii to 0 hands 0 back to the source. What the
    /// source then does with that value is not defined here.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.Guid("B6CD6553-E9CB-11D0-821F-00A0C91F9CA0")]
    [System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface DActiveMovieEvents2
    {

        /// <summary>
        ///StateChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void StateChange(
            int oldState, 
            int newState);
        
        /// <summary>
        ///PositionChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void PositionChange(
            [System.Runtime.InteropServices.InAttribute()] double oldPosition, 
            [System.Runtime.InteropServices.InAttribute()] double newPosition);
        
        /// <summary>
        ///Timer
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Timer();
        
        /// <summary>
        ///OpenComplete
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void OpenComplete();
        
        /// <summary>
        ///Click
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-600)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Click();
        
        /// <summary>
        ///DblClick
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-601)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DblClick();
        
        /// <summary>
        ///KeyDown
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-602)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyDown(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyCode, 
            short Shift);
        
        /// <summary>
        ///KeyUp
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-604)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyUp(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyCode, 
            short Shift);
        
        /// <summary>
        ///KeyPress
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-603)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void KeyPress(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref short KeyAscii);
        
        /// <summary>
        ///MouseDown
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-605)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseDown(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        /// <summary>
        ///MouseMove
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-606)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseMove(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        /// <summary>
        ///MouseUp
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-607)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void MouseUp(
            short Button, 
            short Shift, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, 
            [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
        
        /// <summary>
        ///Error
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(999)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Error(
            [System.Runtime.InteropServices.InAttribute()] short SCode, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Description, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Source, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool CancelDisplay);
        
        /// <summary>
        ///DisplayModeChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DisplayModeChange();
        
        /// <summary>
        ///ReadyStateChange
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(-609)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ReadyStateChange(
            [System.Runtime.InteropServices.InAttribute()] ReadyStateConstants ReadyState);
        
        /// <summary>
        ///ScriptCommand
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ScriptCommand(
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrType, 
            [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrText);
    }
    
    /// <param name="oldState">int</param>
    /// <param name="newState">int</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_StateChangeEventHandler(int oldState, int newState);
    
    /// <summary>
    ///ScriptCommand
    ///</summary>
    /// <param name="bstrType">In attribute: [System.Runtime.InteropServices.In] System.Runtime.InteropServices.UnmanagedType.BStr.</param>
    /// <param name="bstrText">In attribute: [System.Runtime.InteropServices.In] System.Runtime.InteropServices.UnmanagedType.BStr.</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_ScriptCommandEventHandler([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrType, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string bstrText);
    
    /// <summary>
    ///ReadyStateChange
    ///</summary>
    /// <param name="ReadyState">ReadyStateConstants</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_ReadyStateChangeEventHandler(ReadyStateConstants ReadyState);
    
    /// <summary>
    ///PositionChange
    ///</summary>
    /// <param name="oldPosition"> As Double</param>
    /// <param name="newPosition"> As Double</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_PositionChangeEventHandler([System.Runtime.InteropServices.In()] double oldPosition, [System.Runtime.InteropServices.In()] double newPosition);
    
    /// <summary>
    ///Timer
    ///</summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_TimerEventHandler();
    
    /// <summary>
    ///OpenComplete
    ///</summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_OpenCompleteEventHandler();
    
    /// <summary>
    ///DisplayModeChange
    ///</summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_DisplayModeChangeEventHandler();
    
    /// <summary>
    ///Click
    ///</summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_ClickEventHandler();
    
    /// <summary>
    ///DblClick
    ///</summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_DblClickEventHandler();
    
    /// <summary>
    ///KeyDown
    ///</summary>
    /// <param name="KeyCode"> As Integer By Ref</param>
    /// <param name="Shift">Integer</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_KeyDownEventHandler(ref short KeyCode, short Shift);
    
    /// <summary>
    ///KeyUp
    ///</summary>
    /// <param name="KeyCode"> As Integer By Ref</param>
    /// <param name="Shift">Integer</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_KeyUpEventHandler(ref short KeyCode, short Shift);
    
    /// <summary>
    ///KeyPress
    ///</summary>
    /// <param name="KeyAscii"> As Integer By Ref</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_KeyPressEventHandler(ref short KeyAscii);
    
    /// <summary>
    ///MouseDown
    ///</summary>
    /// <param name="Button">Integer</param>
    /// <param name="Shift">Integer</param>
    /// <param name="x">stdole.OLE_XPOS_PIXELS</param>
    /// <param name="y">stdole.OLE_YPOS_PIXELS</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_MouseDownEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
    
    /// <summary>
    ///MouseMove
    ///</summary>
    /// <param name="Button">Integer</param>
    /// <param name="Shift">Integer</param>
    /// <param name="x">stdole.OLE_XPOS_PIXELS</param>
    /// <param name="y">stdole.OLE_YPOS_PIXELS</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_MouseMoveEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
    
    /// <summary>
    ///MouseUp
    ///</summary>
    /// <param name="Button">Integer</param>
    /// <param name="Shift">Integer</param>
    /// <param name="x">stdole.OLE_XPOS_PIXELS</param>
    /// <param name="y">stdole.OLE_YPOS_PIXELS</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_MouseUpEventHandler(short Button, short Shift, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);
    
    /// <summary>
    ///Error
    ///</summary>
    /// <param name="SCode"> As Integer</param>
    /// <param name="Description"> As String</param>
    /// <param name="Source"> As String</param>
    /// <param name="CancelDisplay"> As Boolean By Ref</param>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void DActiveMovieEvents2_ErrorEventHandler([System.Runtime.InteropServices.In()] short SCode, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Description, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Source, [System.Runtime.InteropServices.In()] ref bool CancelDisplay);

    /// <summary>
    /// Plain numbered choice of two values, not a bit-flag set, so the two must not be combined
    /// with OR. An enum crosses COM as its underlying int, so the numbers below must match the
    /// numbers the COM side uses. Renaming a member is harmless, but renumbering one changes what
    /// is sent and received. A value outside 0 and 1, cast from an int, still converts without
    /// error and matches neither name. Any switch over this type therefore needs a default branch
    /// for such values.
    /// </summary>
    public enum DisplayModeConstants
    {

        /// <summary>
        /// Zero is the enum's default, so a field or array slot of this type that was never
        /// assigned reads as amvTime. For example, default(DisplayModeConstants) gives amvTime, and
        /// (DisplayModeConstants)0 does too. Code that needs to tell "not set" apart from "time"
        /// cannot do it with this type alone. It would have to keep a separate flag or use a
        /// nullable DisplayModeConstants.
        /// </summary>
        amvTime = 0,

        /// <summary>
        /// One is the only other named value, so (DisplayModeConstants)1 gives amvFrames. Any other
        /// integer, for example 2, converts without error but matches no name here. Enum.IsDefined
        /// returns false for such a value, which gives a way to test input read from the COM side
        /// before use. If a new mode is added, it needs a new number that the COM side also uses.
        /// Changing the existing 0 or 1 would change the meaning of values already stored or
        /// exchanged.
        /// </summary>
        amvFrames = 1,
    }
}
