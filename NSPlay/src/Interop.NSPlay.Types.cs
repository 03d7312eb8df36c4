/*
 * Declares the managed face of the NSPlay COM player. The NSPlay interface joins the default
 * interface INSPlay1 with the event interface DNSPlayEvents_Event, and its CoClass attribute lets
 * C# code write new NSPlay() to create an NSPlayClass object. Handlers are attached through
 * DNSPlayEvents_Event. Each subscription reaches DNSPlayEvents_EventProvider, whose explicit
 * accessors here pass the delegate on to the add_ or remove_ method of the same event name. The
 * event list, the accessors and those methods must therefore stay matched name for name.
 */
namespace NSPlay
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Coclass interface of NSPlayClass. It carries the IID of the class's first (default)
    /// interface, INSPlay1.
    /// </summary>
    [ComImport]
    [Guid("265EC141-AE62-11D1-8500-00A0C91F9CA0")]
    [CoClass(typeof(NSPlayClass))]
    public interface NSPlay : INSPlay1, DNSPlayEvents_Event
    {
    }

    /// <summary>
    /// The managed event side of DNSPlayEvents: one event per method, each with the matching
    /// delegate. The runtime creates DNSPlayEvents_EventProvider to serve it.
    /// </summary>
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(DNSPlayEvents), typeof(DNSPlayEvents_EventProvider))]
    public interface DNSPlayEvents_Event
    {
        /// <summary>
        /// Each delegate type carries the signature of the source method of the same name, so a
        /// handler written for one event cannot be attached to another.
        /// </summary>
        event DNSPlayEvents_KeyDownEventHandler KeyDown;
        event DNSPlayEvents_KeyUpEventHandler KeyUp;
        event DNSPlayEvents_KeyPressEventHandler KeyPress;
        event DNSPlayEvents_MouseDownEventHandler MouseDown;
        event DNSPlayEvents_MouseUpEventHandler MouseUp;
        event DNSPlayEvents_ClickEventHandler Click;
        event DNSPlayEvents_DblClickEventHandler DblClick;
        event DNSPlayEvents_MouseMoveEventHandler MouseMove;
        /// <summary>
        /// Subscribing to any of these events through a player object cast to this interface runs
        /// the provider's add accessor, not a field stored on the player.
        /// </summary>
        event DNSPlayEvents_ScriptCommandEventHandler ScriptCommand;
        event DNSPlayEvents_EndOfStreamEventHandler EndOfStream;
        event DNSPlayEvents_BufferingEventHandler Buffering;
        event DNSPlayEvents_DisconnectEventHandler Disconnect;
        event DNSPlayEvents_StateChangeEventHandler StateChange;
        event DNSPlayEvents_MarkerHitEventHandler MarkerHit;
        event DNSPlayEvents_AutoStartFailureEventHandler AutoStartFailure;
        event DNSPlayEvents_NewStreamEventHandler NewStream;
        event DNSPlayEvents_WarningEventHandler Warning;
        event DNSPlayEvents_ErrorEventHandler Error;
        event DNSPlayEvents_OpenStateChangeEventHandler OpenStateChange;
        /// <summary>
        /// There are twenty events in all. The provider below implements each of the twenty, one
        /// line apiece, so an event added here without its own explicit implementation there leaves
        /// the interface unimplemented and the provider no longer compiles.
        /// </summary>
        event DNSPlayEvents_PlayStateChangeEventHandler PlayStateChange;
    }

    internal sealed partial class DNSPlayEvents_EventProvider
    {
        // C# reserves add_X/remove_X for an event X of the class itself, so the events are
        // implemented explicitly and forward to the add_/remove_ methods of the other half.
        event DNSPlayEvents_KeyDownEventHandler DNSPlayEvents_Event.KeyDown { add { add_KeyDown(value); } remove { remove_KeyDown(value); } }
        /// <summary>
        /// The accessors keep no state of their own. Any handler bookkeeping, and any link to the
        /// COM source, happens inside the add_ and remove_ methods they call.
        /// </summary>
        event DNSPlayEvents_KeyUpEventHandler DNSPlayEvents_Event.KeyUp { add { add_KeyUp(value); } remove { remove_KeyUp(value); } }
        event DNSPlayEvents_KeyPressEventHandler DNSPlayEvents_Event.KeyPress { add { add_KeyPress(value); } remove { remove_KeyPress(value); } }
        event DNSPlayEvents_MouseDownEventHandler DNSPlayEvents_Event.MouseDown { add { add_MouseDown(value); } remove { remove_MouseDown(value); } }
        event DNSPlayEvents_MouseUpEventHandler DNSPlayEvents_Event.MouseUp { add { add_MouseUp(value); } remove { remove_MouseUp(value); } }
        event DNSPlayEvents_ClickEventHandler DNSPlayEvents_Event.Click { add { add_Click(value); } remove { remove_Click(value); } }
        event DNSPlayEvents_DblClickEventHandler DNSPlayEvents_Event.DblClick { add { add_DblClick(value); } remove { remove_DblClick(value); } }
        event DNSPlayEvents_MouseMoveEventHandler DNSPlayEvents_Event.MouseMove { add { add_MouseMove(value); } remove { remove_MouseMove(value); } }
        event DNSPlayEvents_ScriptCommandEventHandler DNSPlayEvents_Event.ScriptCommand { add { add_ScriptCommand(value); } remove { remove_ScriptCommand(value); } }
        /// <summary>
        /// Because each implementation is explicit, these events are reachable only through a
        /// DNSPlayEvents_Event reference and never as members of the provider type itself.
        /// </summary>
        event DNSPlayEvents_EndOfStreamEventHandler DNSPlayEvents_Event.EndOfStream { add { add_EndOfStream(value); } remove { remove_EndOfStream(value); } }
        event DNSPlayEvents_BufferingEventHandler DNSPlayEvents_Event.Buffering { add { add_Buffering(value); } remove { remove_Buffering(value); } }
        event DNSPlayEvents_DisconnectEventHandler DNSPlayEvents_Event.Disconnect { add { add_Disconnect(value); } remove { remove_Disconnect(value); } }
        event DNSPlayEvents_StateChangeEventHandler DNSPlayEvents_Event.StateChange { add { add_StateChange(value); } remove { remove_StateChange(value); } }
        event DNSPlayEvents_MarkerHitEventHandler DNSPlayEvents_Event.MarkerHit { add { add_MarkerHit(value); } remove { remove_MarkerHit(value); } }
        event DNSPlayEvents_AutoStartFailureEventHandler DNSPlayEvents_Event.AutoStartFailure { add { add_AutoStartFailure(value); } remove { remove_AutoStartFailure(value); } }
        event DNSPlayEvents_NewStreamEventHandler DNSPlayEvents_Event.NewStream { add { add_NewStream(value); } remove { remove_NewStream(value); } }
        event DNSPlayEvents_WarningEventHandler DNSPlayEvents_Event.Warning { add { add_Warning(value); } remove { remove_Warning(value); } }
        event DNSPlayEvents_ErrorEventHandler DNSPlayEvents_Event.Error { add { add_Error(value); } remove { remove_Error(value); } }
        event DNSPlayEvents_OpenStateChangeEventHandler DNSPlayEvents_Event.OpenStateChange { add { add_OpenStateChange(value); } remove { remove_OpenStateChange(value); } }
        /// <summary>
        /// The add and remove accessors of an event always call the pair of methods with the same
        /// event name. Copying a line for a new event without renaming both calls would wire its
        /// handlers to the wrong event.
        /// </summary>
        event DNSPlayEvents_PlayStateChangeEventHandler DNSPlayEvents_Event.PlayStateChange { add { add_PlayStateChange(value); } remove { remove_PlayStateChange(value); } }
    }
}
