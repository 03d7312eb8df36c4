/*
 * Receives the player's _MediaPlayerEvents callbacks and passes each one on to the owning
 * AxMediaPlayer. Every callback packs its arguments into the matching _MediaPlayerEvents_*Event
 * object, then calls the parent's RaiseOn... method with the parent as sender. Error, NewStream
 * and DisplayModeChange get a plain EventArgs instead, because they carry no data. The only shared
 * state is the parent reference, so handlers see the control, not this sink, as sender.
 */
using System;
using System.Runtime.InteropServices;
using MediaPlayer;

namespace AxMediaPlayer
{
	/// <summary>
	/// With ClassInterfaceType.None, COM sees only the implemented _MediaPlayerEvents interface and
	/// no generated class interface.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxMediaPlayerEventMulticaster : _MediaPlayerEvents
	{
		/// <summary>
		/// The control that raises every event; it is set only in the constructor and read on each
		/// callback.
		/// </summary>
		private AxMediaPlayer parent;

		/// <summary>
		/// No callback checks for null, so a sink built with a null parent throws
		/// NullReferenceException on its first callback.
		/// </summary>
		public AxMediaPlayerEventMulticaster (AxMediaPlayer parent)
		{
			this.parent = parent;
		}
		
		#region _MediaPlayerEvents Members

		/// <summary>
		/// Each callback is virtual, so a subclass can override one to alter or drop its data;
		/// calling the base method still delivers the event to the parent.
		/// </summary>
		virtual public void DVDNotify(int eventCode, int eventParam1, int eventParam2)
		{
			_MediaPlayerEvents_DVDNotifyEvent e = new _MediaPlayerEvents_DVDNotifyEvent(eventCode, eventParam1, eventParam2);
			parent.RaiseOnDVDNotify(parent, e);
		}

		virtual public void EndOfStream(int result)
		{
			_MediaPlayerEvents_EndOfStreamEvent e = new _MediaPlayerEvents_EndOfStreamEvent(result);
			parent.RaiseOnEndOfStream(parent, e);
		}
	
		virtual public void KeyDown(short keyCode, short shiftState)
		{
			_MediaPlayerEvents_KeyDownEvent e = new _MediaPlayerEvents_KeyDownEvent(keyCode, shiftState);
			// Key and mouse callbacks call parent methods whose names end in Event, such as
			// RaiseOnKeyDownEvent, while DblClick and the others drop that suffix. A renamed
			// parent method must be matched here.
			parent.RaiseOnKeyDownEvent(parent, e);
		}
	
		virtual public void KeyUp(short keyCode, short shiftState)
		{
			_MediaPlayerEvents_KeyUpEvent e = new _MediaPlayerEvents_KeyUpEvent(keyCode, shiftState);
			parent.RaiseOnKeyUpEvent(parent, e);
		}
	
		virtual public void KeyPress(short characterCode)
		{
			_MediaPlayerEvents_KeyPressEvent e = new _MediaPlayerEvents_KeyPressEvent(characterCode);
			parent.RaiseOnKeyPressEvent(parent, e);
		}
	
		virtual public void MouseMove(short button, short shiftState, int x, int y)
		{
			_MediaPlayerEvents_MouseMoveEvent e = new _MediaPlayerEvents_MouseMoveEvent(button, shiftState, x, y);
			parent.RaiseOnMouseMoveEvent(parent, e);
		}
	
		virtual public void MouseDown(short button, short shiftState, int x, int y)
		{
			_MediaPlayerEvents_MouseDownEvent e = new _MediaPlayerEvents_MouseDownEvent(button, shiftState, x, y);
			parent.RaiseOnMouseDownEvent(parent, e);
		}
	
		virtual public void MouseUp(short button, short shiftState, int x, int y)
		{
			_MediaPlayerEvents_MouseUpEvent e = new _MediaPlayerEvents_MouseUpEvent(button, shiftState, x, y);
			parent.RaiseOnMouseUpEvent(parent, e);
		}
	
		virtual public void Click(short button, short shiftState, int x, int y)
		{
			_MediaPlayerEvents_ClickEvent e = new _MediaPlayerEvents_ClickEvent(button, shiftState, x, y);
			parent.RaiseOnClickEvent(parent, e);
		}
	
		virtual public void DblClick(short button, short shiftState, int x, int y)
		{
			_MediaPlayerEvents_DblClickEvent e = new _MediaPlayerEvents_DblClickEvent(button, shiftState, x, y);
			parent.RaiseOnDblClick(parent, e);
		}
	
		virtual public void OpenStateChange(int oldState, int newState)
		{
			_MediaPlayerEvents_OpenStateChangeEvent e = new _MediaPlayerEvents_OpenStateChangeEvent(oldState, newState);
			parent.RaiseOnOpenStateChange(parent, e);
		}
	
		virtual public void PlayStateChange(int oldState, int newState)
		{
			_MediaPlayerEvents_PlayStateChangeEvent e = new _MediaPlayerEvents_PlayStateChangeEvent(oldState, newState);
			parent.RaiseOnPlayStateChange(parent, e);
		}

		virtual public void ScriptCommand(String scType, String param)
		{
			_MediaPlayerEvents_ScriptCommandEvent e = new _MediaPlayerEvents_ScriptCommandEvent(scType, param);
			// Both strings are passed through as received, null included; nothing here parses the
			// command.
			parent.RaiseOnScriptCommand(parent, e);
		}
	
		virtual public void Buffering(Boolean start)
		{
			_MediaPlayerEvents_BufferingEvent e = new _MediaPlayerEvents_BufferingEvent(start);
			parent.RaiseOnBuffering(parent, e);
		}
	
		virtual public void Error()
		{			
			// Error carries no arguments, so handlers receive a fresh, empty EventArgs.
			EventArgs e = new EventArgs();
			parent.RaiseOnError(parent, e);
		}

		virtual public void MarkerHit(int markerNum)
		{
			_MediaPlayerEvents_MarkerHitEvent e = new _MediaPlayerEvents_MarkerHitEvent(markerNum);
			parent.RaiseOnMarkerHit(parent, e);
		}
	
		virtual public void Warning(int warningType, int param, String description)
		{
			_MediaPlayerEvents_WarningEvent e = new _MediaPlayerEvents_WarningEvent(warningType, param, description);
			parent.RaiseOnWarning(parent, e);
		}
	
		virtual public void NewStream()
		{
			EventArgs e = new EventArgs();
			parent.RaiseOnNewStream(parent, e);			
		}
	
		virtual public void Disconnect(int result)
		{
			_MediaPlayerEvents_DisconnectEvent e = new _MediaPlayerEvents_DisconnectEvent(result);
			parent.RaiseOnDisconnect(parent, e);
		}
	
		virtual public void PositionChange(double oldPosition, double newPosition)
		{
			_MediaPlayerEvents_PositionChangeEvent e = new _MediaPlayerEvents_PositionChangeEvent(oldPosition, newPosition);
			// Positions are passed through unchanged, with no comparison, so a change whose old
			// and new values are equal still reaches handlers.
			parent.RaiseOnPositionChange(parent, e);
		}

		virtual public void DisplayModeChange()
		{
			EventArgs e = new EventArgs();
			parent.RaiseOnDisplayModeChange(parent, e);
		}
	
		virtual public void ReadyStateChange(ReadyStateConstants readyState)
		{
			// The state stays typed as ReadyStateConstants from the MediaPlayer namespace, unlike
			// the int states passed by OpenStateChange and PlayStateChange.
			_MediaPlayerEvents_ReadyStateChangeEvent e = new _MediaPlayerEvents_ReadyStateChangeEvent(readyState);
			parent.RaiseOnReadyStateChange(parent, e);
		}

		#endregion

	}

}
