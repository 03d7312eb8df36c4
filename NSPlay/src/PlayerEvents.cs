/*
 * Declares two IDispatch-based COM event interfaces imported by GUID, and one delegate type for
 * each member of the larger interface. When a COM object raises an event through
 * IDispatch::Invoke, the runtime routes it to the sink method whose DispId matches, so the
 * DispIds, not member order or names, decide which method runs. DNSPlayEvents repeats every member
 * of DNSOPlayEvents with the same DispId and parameter types, then adds five more. The delegates
 * below copy the DNSPlayEvents signatures one for one, so each handler can be called with exactly
 * the arguments of its matching callback.
 */
using System.Runtime.InteropServices;

namespace NSPlay
{
  /// <summary>
  /// ComImport with this GUID gives the interface its COM identity, so the GUID must not change.
  /// InterfaceIsIDispatch means calls come by DispId through Invoke rather than by vtable slot, so
  /// reordering members is harmless but renumbering a DispId breaks the binding.
  /// </summary>
  [Guid("2179C5D2-EBFF-11CF-B6FD-00AA00B4E220"), 
    ComImport, 
    TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable), 
    InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  public interface DNSOPlayEvents
  {
    /// <summary>
    /// The negative DispIds -600 through -607 are the standard OLE stock event ids for click,
    /// double-click, key and mouse events, so containers recognise these events without custom
    /// numbering.
    /// </summary>
    [DispId(-602)]
    void KeyDown([In] short KeyCode, [In] short ShiftState);

    [DispId(-604)]
    void KeyUp([In] short KeyCode, [In] short ShiftState);

    [DispId(-603)]
    void KeyPress([In] short CharacterCode);

    /// <summary>
    /// ComAliasName only records the stdole pixel alias in type information; x and y still marshal
    /// as plain 32-bit integers.
    /// </summary>
    [DispId(-605)]
    void MouseDown([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-607)]
    void MouseUp([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-600)]
    void Click([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-601)]
    void DblClick([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-606)]
    void MouseMove([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    /// <summary>
    /// Both strings arrive as BSTRs and are converted to managed strings before the sink method is
    /// called.
    /// </summary>
    [DispId(3001)]
    void ScriptCommand([In, MarshalAs(UnmanagedType.BStr)] string bstrType, [In, MarshalAs(UnmanagedType.BStr)] string bstrParam);

    [DispId(3002)]
    void EndOfStream([In] int Result);

    /// <summary>
    /// Start is marshaled as a Boolean; the same event presumably signals both the start and the
    /// end of buffering through its value.
    /// </summary>
    [DispId(3003)]
    void Buffering([In] bool Start);

    [DispId(3004)]
    void Disconnect([In] int Result);

    [DispId(3005)]
    void StateChange([In] int OldState, [In] int NewState);

    [DispId(3006)]
    void MarkerHit([In] int MarkerNum);

    [DispId(3007)]
    void AutoStartFailure([In] int Result);
  }

  /// <summary>
  /// Members up to DispId 3007 match DNSOPlayEvents in id and parameter types, so one sink object
  /// can serve both interfaces with shared handler logic.
  /// </summary>
  [Guid("E7C4BE81-7960-11D0-B727-00AA00B4E220"), 
    ComImport, 
    TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable), 
    InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  public interface DNSPlayEvents
  {
    [DispId(-602)]
    void KeyDown([In] short KeyCode, [In] short ShiftState);

    [DispId(-604)]
    void KeyUp([In] short KeyCode, [In] short ShiftState);

    [DispId(-603)]
    void KeyPress([In] short CharacterCode);

    [DispId(-605)]
    void MouseDown([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-607)]
    void MouseUp([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-600)]
    void Click([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-601)]
    void DblClick([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    [DispId(-606)]
    void MouseMove([In] short Button, [In] short ShiftState, [In, ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In, ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

    /// <summary>
    /// The parameter names differ from DNSOPlayEvents, but the DispId and the types in each
    /// position match, so the two versions stay interchangeable.
    /// </summary>
    [DispId(3001)]
    void ScriptCommand([In, MarshalAs(UnmanagedType.BStr)] string scType, [In, MarshalAs(UnmanagedType.BStr)] string Param);

    [DispId(3002)]
    void EndOfStream([In] int Result);

    [DispId(3003)]
    void Buffering([In] bool Start);

    [DispId(3004)]
    void Disconnect([In] int Result);

    [DispId(3005)]
    void StateChange([In] int OldState, [In] int NewState);

    [DispId(3006)]
    void MarkerHit([In] int MarkerNum);

    [DispId(3007)]
    void AutoStartFailure([In] int Result);

    /// <summary>
    /// DispIds 3008 to 3012 exist only in this interface, so a sink that implements only
    /// DNSOPlayEvents never receives these events.
    /// </summary>
    [DispId(3008)]
    void NewStream();

    [DispId(3009)]
    void Warning([In] int WarningType, [In] int Param, [In, MarshalAs(UnmanagedType.BStr)] string Description);

    [DispId(3010)]
    void Error();

    /// <summary>
    /// Both state-change events have the same shape as StateChange: an old and a new state value
    /// passed as plain integers.
    /// </summary>
    [DispId(3011)]
    void OpenStateChange([In] int OldState, [In] int NewState);

    [DispId(3012)]
    void PlayStateChange([In] int OldState, [In] int NewState);
  }

  /// <summary>
  /// ComVisible(false) keeps these delegates out of COM type exports. Each name follows the pattern
  /// of the interface name, then the event name, then EventHandler, and each signature copies its
  /// DNSPlayEvents member, including the marshaling attributes.
  /// </summary>
  [ComVisible(false)]
  public delegate void DNSPlayEvents_KeyDownEventHandler( [In] short KeyCode, [In] short ShiftState);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_KeyUpEventHandler( [In] short KeyCode, [In] short ShiftState);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_KeyPressEventHandler( [In] short CharacterCode);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_MouseDownEventHandler( [In] short Button,  [In] short ShiftState,  [In,ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In,ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_MouseUpEventHandler( [In] short Button,  [In] short ShiftState,  [In,ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In,ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_ClickEventHandler( [In] short Button,  [In] short ShiftState,  [In,ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In,ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_DblClickEventHandler( [In] short Button,  [In] short ShiftState,  [In,ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In,ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_MouseMoveEventHandler( [In] short Button,  [In] short ShiftState,  [In,ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In,ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

  /// <summary>
  /// Its parameter names follow DNSPlayEvents (scType, Param) rather than the bstr-prefixed names
  /// in DNSOPlayEvents.
  /// </summary>
  [ComVisible(false)]
  public delegate void DNSPlayEvents_ScriptCommandEventHandler( [In,MarshalAs(UnmanagedType.BStr)] string scType,  [In,MarshalAs(UnmanagedType.BStr)] string Param);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_EndOfStreamEventHandler( [In] int Result);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_BufferingEventHandler( [In] bool Start);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_DisconnectEventHandler( [In] int Result);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_StateChangeEventHandler( [In] int OldState,  [In] int NewState);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_MarkerHitEventHandler( [In] int MarkerNum);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_AutoStartFailureEventHandler( [In] int Result);

  /// <summary>
  /// It takes no parameters, matching the parameterless NewStream callback at DispId 3008.
  /// </summary>
  [ComVisible(false)]
  public delegate void DNSPlayEvents_NewStreamEventHandler();

  /// <summary>
  /// Its Description string carries the same BStr marshaling as in the interface member, so a
  /// handler receives a managed string.
  /// </summary>
  [ComVisible(false)]
  public delegate void DNSPlayEvents_WarningEventHandler( [In] int WarningType,  [In] int Param,  [In,MarshalAs(UnmanagedType.BStr)] string Description);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_ErrorEventHandler();

  [ComVisible(false)]
  public delegate void DNSPlayEvents_OpenStateChangeEventHandler( [In] int OldState,  [In] int NewState);

  [ComVisible(false)]
  public delegate void DNSPlayEvents_PlayStateChangeEventHandler( [In] int OldState,  [In] int NewState);

}
