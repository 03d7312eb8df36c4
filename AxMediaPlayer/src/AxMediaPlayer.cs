/*
 * Hosts an ActiveX media player control inside a Windows Forms AxHost, so that a form can read and
 * set the control's settings, call its playback commands and subscribe to its events. AxHost
 * creates the COM object from the class id and then calls AttachInterfaces, which stores the
 * object's IMediaPlayer2 interface in ocx. It also calls CreateSink, which connects a multicaster
 * to the control's _MediaPlayerEvents connection point, and DetachSink disconnects that link at
 * teardown. Every property and method except Enabled forwards straight to ocx and throws
 * InvalidActiveXStateException while ocx is null. Events travel the other way: handlers added
 * through the public events are kept in private delegate fields and invoked by the internal
 * RaiseOn methods.
 */
#pragma warning disable 1591

namespace AxMediaPlayer {


    /// <summary>
    /// DesignTimeVisible lets the designer show this control. The Clsid attribute names the COM
    /// class that AxHost instantiates, and the constructor passes the same id string to the base
    /// class, so the attribute and that string must always be changed together.
    /// </summary>
    [System.ComponentModel.DesignTimeVisible(true)]
    [System.Windows.Forms.AxHost.ClsidAttribute("{22d6f312-b0f6-11d0-94ab-0080c74c7e95}")]
    public class AxMediaPlayer : System.Windows.Forms.AxHost {

        /// <summary>
        /// Typed reference to the running control, assigned only in AttachInterfaces. It is null
        /// until then, or for good if the cast there throws, and every forwarding member below
        /// tests it before use.
        /// </summary>
        private MediaPlayer.IMediaPlayer2 ocx;

        /// <summary>
        /// Sink object built in CreateSink with a reference back to this host and handed to the
        /// connection point. Keeping it in a field lets the host reach the sink for as long as the
        /// connection lasts.
        /// </summary>
        private AxMediaPlayerEventMulticaster eventMulticaster;

        /// <summary>
        /// Represents the advise connection made in CreateSink. DetachSink ends that connection by
        /// calling Disconnect on it.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Passes the class id string to AxHost, which uses it when it later needs to create the
        /// COM object. No property of the control can be set here, because ocx is still null and
        /// every forwarding setter would throw.
        /// </summary>
        public AxMediaPlayer() : 
                base("22d6f312-b0f6-11d0-94ab-0080c74c7e95") {
            // Registers AboutBox as AxHost's about-box delegate. An about-box request made through
            // the base class therefore runs AboutBox below, which forwards to the control and
            // throws if ocx has not been attached yet.
            this.SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(this.AboutBox));
        }

        /// <summary>
        /// Read/write double, forwarded to the control with no conversion or clamping, so any range
        /// check on an assigned position belongs to the control. The DispId attribute binds this
        /// wrapper to the control's dispatch member, and the Hidden setting keeps designers from
        /// writing the property into form code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1027)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double CurrentPosition {
            // When ocx is null, the guard throws InvalidActiveXStateException tagged PropertyGet
            // and carrying the property name. A read made before the control exists therefore
            // reports which member was used too early, instead of failing with a
            // NullReferenceException.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurrentPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CurrentPosition;
            }
            // Same guard, tagged PropertySet. The value reaches the control unchanged and nothing
            // is cached here, so a later get returns whatever the control reports at that moment.
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurrentPosition", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CurrentPosition = value;
            }
        }

        /// <summary>
        /// Read-only, with no setter. It is a double like CurrentPosition. The getter returns the
        /// control's number without consulting IsDurationValid, which is a separate read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1003)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double Duration {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Duration", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Duration;
            }
        }

        /// <summary>
        /// Read-only int, fetched from the control on every access. No value is stored, so two
        /// reads can differ if the control's source changes between them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1001)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ImageSourceWidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ImageSourceWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ImageSourceWidth;
            }
        }

        /// <summary>
        /// Read-only companion of ImageSourceWidth. The two are separate COM calls, so reading
        /// width and then height does not give one atomic snapshot of the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ImageSourceHeight {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ImageSourceHeight", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ImageSourceHeight;
            }
        }

        /// <summary>
        /// Read-only int from the control. GetMarkerTime and GetMarkerName take a marker number,
        /// and this wrapper forwards such numbers without comparing them with this count.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1010)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int MarkerCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("MarkerCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MarkerCount;
            }
        }

        /// <summary>
        /// Read-only boolean, read on every access. No member of this wrapper checks it before
        /// forwarding a call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1011)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CanScan {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanScan", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CanScan;
            }
        }

        /// <summary>
        /// Read-only boolean. The CurrentPosition setter does not read it, so an assigned position
        /// goes to the control whatever this flag returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1012)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CanSeek {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanSeek", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CanSeek;
            }
        }

        /// <summary>
        /// Read-only boolean. Like CanSeek, it is not consulted by any setter here, including the
        /// CurrentMarker setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1047)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CanSeekToMarkers {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanSeekToMarkers", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CanSeekToMarkers;
            }
        }

        /// <summary>
        /// Read/write int marker number. The setter passes the number through with no check against
        /// MarkerCount; for example, with 3 markers, assigning 7 still sends 7, and the control
        /// decides what happens.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1029)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int CurrentMarker {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurrentMarker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CurrentMarker;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurrentMarker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CurrentMarker = value;
            }
        }

        /// <summary>
        /// Read/write string, forwarded as given, so null or empty values reach the control without
        /// substitution. Open further down also takes a file name, but as a method argument, and
        /// neither member reads or updates the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1026)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string FileName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FileName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.FileName;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FileName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.FileName = value;
            }
        }

        /// <summary>
        /// Read-only string, with no setter. Code that tries to assign it fails to compile instead
        /// of reaching the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1009)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string SourceLink {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SourceLink", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SourceLink;
            }
        }

        /// <summary>
        /// Read-only System.DateTime, returned exactly as the interop interface supplies it. No
        /// time-zone or DateTimeKind adjustment is made in this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1036)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual System.DateTime CreationDate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CreationDate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CreationDate;
            }
        }

        /// <summary>
        /// Read-only string, passed through without parsing. Callers that need structure must
        /// interpret the text themselves.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1038)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ErrorCorrection {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ErrorCorrection", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ErrorCorrection;
            }
        }

        /// <summary>
        /// Read-only int, fetched from the control on every get, with no caching or unit
        /// conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1037)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Bandwidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Bandwidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Bandwidth;
            }
        }

        /// <summary>
        /// Read-only int. The wrapper exposes the raw number and defines no enum or constants for
        /// it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1060)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int SourceProtocol {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SourceProtocol", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SourceProtocol;
            }
        }

        /// <summary>
        /// Read-only counter. It belongs to a group with RecoveredPackets and LostPackets, and the
        /// three are separate calls, so reading them in sequence can mix values taken at different
        /// moments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1039)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ReceivedPackets {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReceivedPackets", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReceivedPackets;
            }
        }

        /// <summary>
        /// Read-only int from the same packet group. Nothing in this class combines it
        /// arithmetically with the other two counters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1040)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int RecoveredPackets {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RecoveredPackets", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.RecoveredPackets;
            }
        }

        /// <summary>
        /// Read-only int. Any ratio must be computed by the caller; for example, 5 lost of 200
        /// received is 5 / 200 = 0.025, or 2.5 percent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1041)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int LostPackets {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("LostPackets", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.LostPackets;
            }
        }

        /// <summary>
        /// Read-only int, returned raw, with no scale or range applied by the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1042)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ReceptionQuality {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReceptionQuality", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReceptionQuality;
            }
        }

        /// <summary>
        /// Read-only int counter, taken straight from the control on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1043)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int BufferingCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BufferingCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BufferingCount;
            }
        }

        /// <summary>
        /// Read-only boolean. No other member of this class reads it or branches on it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1058)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool IsBroadcast {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsBroadcast", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IsBroadcast;
            }
        }

        /// <summary>
        /// Read-only int. Polling it costs one COM call per read. The Buffering event further down
        /// is a separate, event-driven path that this getter neither feeds nor reads.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1080)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int BufferingProgress {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BufferingProgress", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BufferingProgress;
            }
        }

        /// <summary>
        /// Read-only string. It and the channel and contact strings that follow are independent
        /// getters with identical guards, and none of them can be set from here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1050)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ChannelName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ChannelName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChannelName;
            }
        }

        /// <summary>
        /// Read-only string, returned without trimming or any other processing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1051)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ChannelDescription {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ChannelDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChannelDescription;
            }
        }

        /// <summary>
        /// Read-only string. It is not parsed into a Uri, so malformed text reaches the caller
        /// unchanged and cannot throw a UriFormatException here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1052)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ChannelURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ChannelURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChannelURL;
            }
        }

        /// <summary>
        /// Read-only string, forwarded verbatim from the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1053)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ContactAddress {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ContactAddress", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ContactAddress;
            }
        }

        /// <summary>
        /// Read-only string, forwarded verbatim with no formatting applied.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1054)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ContactPhone {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ContactPhone", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ContactPhone;
            }
        }

        /// <summary>
        /// Read-only string, forwarded verbatim; its form is not checked here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1055)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ContactEmail {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ContactEmail", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ContactEmail;
            }
        }

        /// <summary>
        /// Read/write double. The setter passes zero or negative values through unchanged and
        /// leaves any limits to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1070)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double BufferingTime {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BufferingTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BufferingTime;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BufferingTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BufferingTime = value;
            }
        }

        /// <summary>
        /// Read/write boolean, stored only in the control. It cannot be assigned until
        /// AttachInterfaces has set ocx, because the setter throws before then.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1017)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AutoStart {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoStart;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoStart = value;
            }
        }

        /// <summary>
        /// Read/write boolean. The wrapper keeps no copy of it, so every read asks the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1018)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AutoRewind {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoRewind", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoRewind;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AutoRewind", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoRewind = value;
            }
        }

        /// <summary>
        /// Read/write double, handed to the control unchanged; for example, assigning 2.0 sends
        /// 2.0, with no clamping or rounding in this wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1028)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double Rate {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Rate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Rate;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Rate", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Rate = value;
            }
        }

        /// <summary>
        /// Read/write boolean on the control. Adding handlers to KeyDownEvent, KeyUpEvent or
        /// KeyPressEvent does not touch it, so subscribing alone leaves this setting as it was.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1013)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendKeyboardEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendKeyboardEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendKeyboardEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendKeyboardEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendKeyboardEvents = value;
            }
        }

        /// <summary>
        /// Read/write boolean. As with SendKeyboardEvents, adding a handler to MouseDownEvent,
        /// MouseUpEvent or ClickEvent does not change this value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1014)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendMouseClickEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendMouseClickEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendMouseClickEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendMouseClickEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendMouseClickEvents = value;
            }
        }

        /// <summary>
        /// Read/write boolean. Subscribing to MouseMoveEvent does not set it; only this setter
        /// changes it from the wrapper side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1015)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendMouseMoveEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendMouseMoveEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendMouseMoveEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendMouseMoveEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendMouseMoveEvents = value;
            }
        }

        /// <summary>
        /// Read/write int, passed straight through. Zero or negative values are not rejected here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1030)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int PlayCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PlayCount;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PlayCount = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded to the control with no side effects in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1025)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ClickToPlay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClickToPlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ClickToPlay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClickToPlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ClickToPlay = value;
            }
        }

        /// <summary>
        /// Read/write boolean. The read-only CanScan is a separate member and is not derived from
        /// this value in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1035)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowScan {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowScan", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowScan;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowScan", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowScan = value;
            }
        }

        /// <summary>
        /// Read/write boolean on the control. It is unrelated to the ContextMenuStrip that Control
        /// defines, which this class does not override.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1021)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool EnableContextMenu {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EnableContextMenu;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EnableContextMenu = value;
            }
        }

        /// <summary>
        /// Read/write int. It does not touch Control.Cursor, so the host's cursor and this setting
        /// are changed independently.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1044)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int CursorType {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CursorType;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CursorType", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CursorType = value;
            }
        }

        /// <summary>
        /// Read-only int. GetCodecInstalled, GetCodecDescription and GetCodecURL take a codec
        /// number and forward it without checking it against this count.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1057)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int CodecCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CodecCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CodecCount;
            }
        }

        /// <summary>
        /// Read/write boolean. The DisplaySize setter does not consult it before forwarding, so any
        /// interaction between the two happens inside the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1056)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AllowChangeDisplaySize {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowChangeDisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AllowChangeDisplaySize;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AllowChangeDisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AllowChangeDisplaySize = value;
            }
        }

        /// <summary>
        /// Read-only boolean. The Duration getter returns the control's number whether or not this
        /// is true, so code that relies on Duration has to read this flag itself.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1059)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool IsDurationValid {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsDurationValid", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.IsDurationValid;
            }
        }

        /// <summary>
        /// Read-only int. Unlike PlayState, which is typed as an enum, this value is raw, so
        /// comparisons need constants defined by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1061)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int OpenState {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("OpenState", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.OpenState;
            }
        }

        /// <summary>
        /// Read/write boolean. Subscribing to OpenStateChange does not set it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1062)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendOpenStateChangeEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendOpenStateChangeEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendOpenStateChangeEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendOpenStateChangeEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendOpenStateChangeEvents = value;
            }
        }

        /// <summary>
        /// Read/write boolean, independent of whether the Warning event has any handlers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1063)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendWarningEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendWarningEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendWarningEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendWarningEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendWarningEvents = value;
            }
        }

        /// <summary>
        /// Read/write boolean, independent of the Error event's handler list and of the HasError,
        /// ErrorCode and ErrorDescription getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1064)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendErrorEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendErrorEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendErrorEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendErrorEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendErrorEvents = value;
            }
        }

        /// <summary>
        /// Read-only MPPlayStateConstants value, taken straight from the interop interface. A C#
        /// enum can hold numbers without a named member, so such values are returned as they are
        /// rather than rejected.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1068)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MediaPlayer.MPPlayStateConstants PlayState {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PlayState", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PlayState;
            }
        }

        /// <summary>
        /// Read/write boolean. Subscribing to PlayStateChange leaves it unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1069)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool SendPlayStateChangeEvents {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendPlayStateChangeEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SendPlayStateChangeEvents;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SendPlayStateChangeEvents", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SendPlayStateChangeEvents = value;
            }
        }

        /// <summary>
        /// Read/write MPDisplaySizeConstants. The setter does no Enum.IsDefined check, so an
        /// integer cast to this enum outside its named values still reaches the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1032)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MediaPlayer.MPDisplaySizeConstants DisplaySize {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplaySize;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplaySize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplaySize = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded without any side effect in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1020)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool InvokeURLs {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InvokeURLs", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InvokeURLs;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InvokeURLs", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InvokeURLs = value;
            }
        }

        /// <summary>
        /// Read/write string. No Uri parsing or trailing-slash handling happens here; the text is
        /// sent exactly as given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1082)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string BaseURL {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BaseURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BaseURL;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("BaseURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BaseURL = value;
            }
        }

        /// <summary>
        /// Read/write string, passed through unchanged in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1083)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string DefaultFrame {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DefaultFrame", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DefaultFrame;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DefaultFrame", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DefaultFrame = value;
            }
        }

        /// <summary>
        /// Read-only boolean. ErrorDescription and ErrorCode are separate reads, so the control's
        /// error state can change between this call and those.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1065)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool HasError {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasError", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HasError;
            }
        }

        /// <summary>
        /// Read-only string. The wrapper does not turn a non-empty description into an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1066)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ErrorDescription {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ErrorDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ErrorDescription;
            }
        }

        /// <summary>
        /// Read-only int, returned raw. It is not mapped to an exception or an enum here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1067)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ErrorCode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ErrorCode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ErrorCode;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1045)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool AnimationAtStart {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AnimationAtStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AnimationAtStart;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AnimationAtStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AnimationAtStart = value;
            }
        }

        /// <summary>
        /// Read/write boolean. It does not affect the BackColor or any transparency setting of this
        /// Windows Forms host.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1022)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool TransparentAtStart {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TransparentAtStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.TransparentAtStart;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TransparentAtStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.TransparentAtStart = value;
            }
        }

        /// <summary>
        /// Read/write int. Values are sent unchanged, with no clamping in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Volume {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Volume", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Volume;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Volume", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Volume = value;
            }
        }

        /// <summary>
        /// Read/write int, forwarded unchanged like Volume. The wrapper does not relate the two
        /// values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Balance {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Balance", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Balance;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Balance", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Balance = value;
            }
        }

        /// <summary>
        /// Read-only MPReadyStateConstants. It can be polled at any time after attachment,
        /// independently of the ReadyStateChange event.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-525)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MediaPlayer.MPReadyStateConstants ReadyState {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ReadyState", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ReadyState;
            }
        }

        /// <summary>
        /// Read/write double. The wrapper does not compare it with SelectionEnd, so a start later
        /// than the current end is passed on as it is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double SelectionStart {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelectionStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SelectionStart;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelectionStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SelectionStart = value;
            }
        }

        /// <summary>
        /// Read/write double, independent of SelectionStart in this wrapper. When both are changed,
        /// the control sees the two assignments in the order the caller makes them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual double SelectionEnd {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelectionEnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SelectionEnd;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SelectionEnd", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SelectionEnd = value;
            }
        }

        /// <summary>
        /// Read/write boolean. Each change is one COM call and is not batched with the other Show
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowDisplay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowDisplay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowDisplay;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowDisplay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowDisplay = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded to the control. It has no effect on the Controls
        /// collection of this Windows Forms host.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowControls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowControls = value;
            }
        }

        /// <summary>
        /// Read/write boolean. EnablePositionControls is a separate flag, and setting one here does
        /// not set the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowPositionControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowPositionControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowPositionControls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowPositionControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowPositionControls = value;
            }
        }

        /// <summary>
        /// Read/write boolean. This setter does not touch EnableTracker.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowTracker {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowTracker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowTracker;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowTracker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowTracker = value;
            }
        }

        /// <summary>
        /// Read/write boolean, linked to ShowPositionControls only by its name; neither setter
        /// reads the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool EnablePositionControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnablePositionControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EnablePositionControls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnablePositionControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EnablePositionControls = value;
            }
        }

        /// <summary>
        /// Read/write boolean, linked to ShowTracker only by its name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool EnableTracker {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableTracker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EnableTracker;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableTracker", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EnableTracker = value;
            }
        }

        /// <summary>
        /// Overrides Control.Enabled and, unlike every other member here, never throws when the
        /// control is missing: both accessors fall back to the base value. Browsable(true) keeps it
        /// visible in the property grid even though its serialization is hidden.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.ComponentModel.Browsable(true)]
        [System.Runtime.InteropServices.DispIdAttribute(-514)]
        public override bool Enabled {
            // Reads from the control only when ocx is set and AxHost.PropsValid() returns true.
            // For example, if ocx is set but PropsValid() is false, base.Enabled is returned;
            // before attachment, the last value stored in the base is returned.
            get {
                if (((this.ocx != null) 
                            && this.PropsValid())) {
                    return this.ocx.Enabled;
                }
                return base.Enabled;
            }
            // Updates base.Enabled first, so the Windows Forms state is right even without a
            // control, then forwards the value if ocx exists. Before attachment, the assignment
            // affects only the base.
            set {
                base.Enabled = value;
                if ((this.ocx != null)) {
                    this.ocx.Enabled = value;
                }
            }
        }

        /// <summary>
        /// Read/write uint colour value, forwarded as a raw number with no conversion to or from
        /// System.Drawing.Color. Callers working with Color must produce the uint themselves.
        /// </summary>
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        public virtual uint DisplayForeColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayForeColor;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayForeColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayForeColor = value;
            }
        }

        /// <summary>
        /// Read/write uint, independent of the host's BackColor; setting Control.BackColor does not
        /// change this value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual uint DisplayBackColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayBackColor;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayBackColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayBackColor = value;
            }
        }

        /// <summary>
        /// Read/write MPDisplayModeConstants. The setter does not call RaiseOnDisplayModeChange
        /// itself, so a DisplayModeChange notification reaches handlers only through the event
        /// path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MediaPlayer.MPDisplayModeConstants DisplayMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DisplayMode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DisplayMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.DisplayMode = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1103)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool VideoBorder3D {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorder3D", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VideoBorder3D;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorder3D", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VideoBorder3D = value;
            }
        }

        /// <summary>
        /// Read/write int. No minimum is applied, so zero or negative widths are sent unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1101)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int VideoBorderWidth {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorderWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VideoBorderWidth;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorderWidth", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VideoBorderWidth = value;
            }
        }

        /// <summary>
        /// Read/write uint colour, passed as a raw number like DisplayForeColor.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1102)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual uint VideoBorderColor {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.VideoBorderColor;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("VideoBorderColor", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.VideoBorderColor = value;
            }
        }

        /// <summary>
        /// Read/write boolean. Each Show flag is forwarded on its own, with no coordination between
        /// them in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1088)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowGotoBar {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowGotoBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowGotoBar;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowGotoBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowGotoBar = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded unchanged; it is not tied to any StatusStrip on the
        /// hosting form.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1086)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowStatusBar {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowStatusBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowStatusBar;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowStatusBar", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowStatusBar = value;
            }
        }

        /// <summary>
        /// Read/write boolean. The CaptioningID setter does not change it, and this setter does not
        /// change CaptioningID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1084)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowCaptioning {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowCaptioning", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowCaptioning;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowCaptioning", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowCaptioning = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded unchanged to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1107)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool ShowAudioControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowAudioControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ShowAudioControls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowAudioControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ShowAudioControls = value;
            }
        }

        /// <summary>
        /// Read/write string, forwarded as given; null passes through as null.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1085)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string CaptioningID {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CaptioningID", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CaptioningID;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CaptioningID", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.CaptioningID = value;
            }
        }

        /// <summary>
        /// Read/write boolean. This setter does not touch Volume, so the value read from Volume is
        /// whatever the control reports.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1089)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool Mute {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Mute", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Mute;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Mute", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Mute = value;
            }
        }

        /// <summary>
        /// Read-only boolean. The PreviewMode setter does not consult it before forwarding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1093)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CanPreview {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CanPreview", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.CanPreview;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded regardless of what CanPreview reports.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1091)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool PreviewMode {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PreviewMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PreviewMode;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PreviewMode", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PreviewMode = value;
            }
        }

        /// <summary>
        /// Read-only boolean. Next and Previous forward their calls without checking it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1094)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool HasMultipleItems {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("HasMultipleItems", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.HasMultipleItems;
            }
        }

        /// <summary>
        /// Read/write int. No validation or culture mapping happens in the wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1095)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int Language {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Language;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Language", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Language = value;
            }
        }

        /// <summary>
        /// Read/write int. It is separate from StreamSelect, and neither member calls the other
        /// here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1096)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int AudioStream {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AudioStream", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AudioStream;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AudioStream", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AudioStream = value;
            }
        }

        /// <summary>
        /// Read/write string. It and SAMILang and SAMIFileName are three independent forwarded
        /// values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1097)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string SAMIStyle {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMIStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SAMIStyle;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMIStyle", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SAMIStyle = value;
            }
        }

        /// <summary>
        /// Read/write string, forwarded without validation.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1098)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string SAMILang {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMILang", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SAMILang;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMILang", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SAMILang = value;
            }
        }

        /// <summary>
        /// Read/write string. No file-existence or path check is made before it reaches the
        /// control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1099)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string SAMIFileName {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMIFileName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.SAMIFileName;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SAMIFileName", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.SAMIFileName = value;
            }
        }

        /// <summary>
        /// Read-only int. GetStreamName, GetStreamGroup, GetStreamSelected and StreamSelect forward
        /// stream numbers without checking them against this count.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1100)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int StreamCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.StreamCount;
            }
        }

        /// <summary>
        /// Read-only string, returned as the control supplies it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1106)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual string ClientId {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClientId", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ClientId;
            }
        }

        /// <summary>
        /// Read-only int, fetched on every read with no caching.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1113)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int ConnectionSpeed {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ConnectionSpeed", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ConnectionSpeed;
            }
        }

        /// <summary>
        /// Forwards to the control's AutoSize under a different name. The AutoSize this class
        /// inherits from Control is a separate property that never reaches ocx, so only CtlAutoSize
        /// changes the ActiveX setting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-500)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool CtlAutoSize {
            // Both guards name CtlAutoSize, so an InvalidActiveXStateException reports the
            // wrapper's name rather than AutoSize.
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlAutoSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.AutoSize;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CtlAutoSize", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.AutoSize = value;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded unchanged to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1108)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool EnableFullScreenControls {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableFullScreenControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EnableFullScreenControls;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EnableFullScreenControls", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.EnableFullScreenControls = value;
            }
        }

        /// <summary>
        /// Read-only, typed as object. The control's object is returned without a cast, so callers
        /// must cast it or use late binding, and nothing in this class releases that COM reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1109)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object ActiveMovie {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ActiveMovie", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ActiveMovie;
            }
        }

        /// <summary>
        /// Read-only object, returned uncast in the same way as ActiveMovie.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1110)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual object NSPlay {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("NSPlay", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.NSPlay;
            }
        }

        /// <summary>
        /// Read/write boolean, forwarded unchanged to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1112)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual bool WindowlessVideo {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WindowlessVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WindowlessVideo;
            }
            set {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("WindowlessVideo", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WindowlessVideo = value;
            }
        }

        /// <summary>
        /// Read-only IMediaPlayerDvd interface. Browsable(false) hides it from the property grid.
        /// Calls made through the returned interface bypass this wrapper, so they get none of its
        /// InvalidActiveXStateException guards.
        /// </summary>
        [System.ComponentModel.BrowsableAttribute(false)]
        [System.Runtime.InteropServices.DispIdAttribute(1500)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual MediaPlayer.IMediaPlayerDvd DVD {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("DVD", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.DVD;
            }
        }

        /// <summary>
        /// Read-only int. GetCurrentEntry, SetCurrentEntry, GetMediaParameter and
        /// GetMediaParameterName use entry numbers that are not checked against this count here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2030)]
        [System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)]
        public virtual int EntryCount {
            get {
                if ((this.ocx == null)) {
                    throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("EntryCount", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.EntryCount;
            }
        }

        /// <summary>
        /// Forwards to the control. The guard uses MethodInvoke as the invoke kind, which marks the
        /// exception as coming from a method call rather than a property access.
        /// </summary>
        public virtual void Play() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Play", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Play();
        }

        /// <summary>
        /// Forwards Stop; no playback state is kept here, so PlayState must be read from the
        /// control afterwards.
        /// </summary>
        public virtual void Stop() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Stop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Stop();
        }

        /// <summary>
        /// Forwards Pause with the same guard; the wrapper does not track whether playback is
        /// paused.
        /// </summary>
        public virtual void Pause() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Pause", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Pause();
        }

        /// <summary>
        /// Passes markerNum through unchanged and returns the control's double as received. A
        /// marker number the control does not know is for the control to handle.
        /// </summary>
        public virtual double GetMarkerTime(int markerNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMarkerTime", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            double returnValue = ((double)(this.ocx.GetMarkerTime(markerNum)));
            return returnValue;
        }

        /// <summary>
        /// Same pattern as GetMarkerTime, returning the control's string for markerNum.
        /// </summary>
        public virtual string GetMarkerName(int markerNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMarkerName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetMarkerName(markerNum)));
            return returnValue;
        }

        /// <summary>
        /// Also reached through the delegate registered in the constructor. If that happens before
        /// attachment, the guard throws from inside AxHost's about-box path.
        /// </summary>
        public virtual void AboutBox() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        /// <summary>
        /// Forwards codecNum and returns the control's boolean unchanged.
        /// </summary>
        public virtual bool GetCodecInstalled(int codecNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCodecInstalled", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool returnValue = ((bool)(this.ocx.GetCodecInstalled(codecNum)));
            return returnValue;
        }

        /// <summary>
        /// Returns the control's text for codecNum, with no lookup or caching here.
        /// </summary>
        public virtual string GetCodecDescription(int codecNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCodecDescription", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetCodecDescription(codecNum)));
            return returnValue;
        }

        /// <summary>
        /// Returns the control's string for codecNum as a plain string, not parsed into a Uri.
        /// </summary>
        public virtual string GetCodecURL(int codecNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCodecURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetCodecURL(codecNum)));
            return returnValue;
        }

        /// <summary>
        /// Forwards the MPMoreInfoType value unchanged; an undefined enum number is not filtered
        /// out.
        /// </summary>
        public virtual string GetMoreInfoURL(MediaPlayer.MPMoreInfoType moreInfoType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMoreInfoURL", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetMoreInfoURL(moreInfoType)));
            return returnValue;
        }

        /// <summary>
        /// Forwards the MPMediaInfoType value and returns the control's string; each call is a
        /// fresh query.
        /// </summary>
        public virtual string GetMediaInfoString(MediaPlayer.MPMediaInfoType mediaInfoType) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMediaInfoString", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetMediaInfoString(mediaInfoType)));
            return returnValue;
        }

        /// <summary>
        /// Forwards Cancel; the wrapper keeps no pending-operation state to clear.
        /// </summary>
        public virtual void Cancel() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Cancel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Cancel();
        }

        /// <summary>
        /// Hands bstrFileName to the control's Open. This is a method call rather than an
        /// assignment, and the wrapper does not read or update FileName around it.
        /// </summary>
        public virtual void Open(string bstrFileName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Open", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Open(bstrFileName);
        }

        /// <summary>
        /// Exposed as a method rather than a property; each call queries the control again.
        /// </summary>
        public virtual bool IsSoundCardEnabled() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("IsSoundCardEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool returnValue = ((bool)(this.ocx.IsSoundCardEnabled()));
            return returnValue;
        }

        /// <summary>
        /// Forwards Next without consulting HasMultipleItems or EntryCount.
        /// </summary>
        public virtual void Next() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Next", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Next();
        }

        /// <summary>
        /// Forwards Previous without any bounds check in the wrapper.
        /// </summary>
        public virtual void Previous() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Previous", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Previous();
        }

        /// <summary>
        /// Forwards streamNum unchanged; AudioStream is neither read nor updated here.
        /// </summary>
        public virtual void StreamSelect(int streamNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("StreamSelect", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.StreamSelect(streamNum);
        }

        /// <summary>
        /// Forwards FastForward without consulting CanScan or AllowScan.
        /// </summary>
        public virtual void FastForward() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FastForward", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.FastForward();
        }

        /// <summary>
        /// Forwards FastReverse, with the same guard and no extra checks.
        /// </summary>
        public virtual void FastReverse() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("FastReverse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.FastReverse();
        }

        /// <summary>
        /// Returns the control's name for streamNum, unchecked against StreamCount.
        /// </summary>
        public virtual string GetStreamName(int streamNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetStreamName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetStreamName(streamNum)));
            return returnValue;
        }

        /// <summary>
        /// Returns the control's int group for streamNum, as received.
        /// </summary>
        public virtual int GetStreamGroup(int streamNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetStreamGroup", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int returnValue = ((int)(this.ocx.GetStreamGroup(streamNum)));
            return returnValue;
        }

        /// <summary>
        /// Returns whether the control reports streamNum as selected; it does not change the
        /// selection.
        /// </summary>
        public virtual bool GetStreamSelected(int streamNum) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetStreamSelected", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool returnValue = ((bool)(this.ocx.GetStreamSelected(streamNum)));
            return returnValue;
        }

        /// <summary>
        /// Forwards entryNum and bstrParameterName together. A null name is passed on as null, not
        /// replaced.
        /// </summary>
        public virtual string GetMediaParameter(int entryNum, string bstrParameterName) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMediaParameter", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetMediaParameter(entryNum, bstrParameterName)));
            return returnValue;
        }

        /// <summary>
        /// Forwards entryNum and index and returns the control's string.
        /// </summary>
        public virtual string GetMediaParameterName(int entryNum, int index) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetMediaParameterName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string returnValue = ((string)(this.ocx.GetMediaParameterName(entryNum, index)));
            return returnValue;
        }

        /// <summary>
        /// Returns the control's current entry number on each call, with no caching.
        /// </summary>
        public virtual int GetCurrentEntry() {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetCurrentEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int returnValue = ((int)(this.ocx.GetCurrentEntry()));
            return returnValue;
        }

        /// <summary>
        /// Forwards entryNumber unchanged; no range check against EntryCount happens here.
        /// </summary>
        public virtual void SetCurrentEntry(int entryNumber) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetCurrentEntry", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetCurrentEntry(entryNumber);
        }

        /// <summary>
        /// Unrelated to Form.ShowDialog: it asks the control to show the dialog selected by the
        /// MPShowDialogConstants value and returns nothing.
        /// </summary>
        public virtual void ShowDialog(MediaPlayer.MPShowDialogConstants mpDialogIndex) {
            if ((this.ocx == null)) {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ShowDialog", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ShowDialog(mpDialogIndex);
        }

        /// <summary>
        /// Overrides the AxHost hook that sets up event delivery. It builds the multicaster with a
        /// reference to this host, then ConnectionPointCookie finds the control's connection point
        /// for _MediaPlayerEvents and advises the multicaster on it. The multicaster must exist
        /// before the cookie is created, because the cookie is handed it.
        /// </summary>
        protected override void CreateSink() {
            // Any exception while building or connecting is caught and discarded. A failed
            // connection therefore leaves the host running without event delivery instead of
            // failing creation.
            try {
                this.eventMulticaster = new AxMediaPlayerEventMulticaster(this);
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(MediaPlayer._MediaPlayerEvents));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Overrides the AxHost hook for tearing down event delivery. Disconnect unadvises the
        /// multicaster from the control's connection point.
        /// </summary>
        protected override void DetachSink() {
            // Exceptions from Disconnect are swallowed so teardown can carry on. This also covers
            // the case where the cookie was never assigned because the try block in CreateSink
            // failed.
            try {
                this.cookie.Disconnect();
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Overrides the AxHost hook that runs once the ActiveX object exists. GetOcx returns the
        /// object, and the cast asks it for IMediaPlayer2; every forwarding member of this class
        /// depends on this one assignment.
        /// </summary>
        protected override void AttachInterfaces() {
            // If the cast throws, for example an InvalidCastException when the object lacks that
            // interface, the exception is dropped and ocx stays null. Later calls then report
            // InvalidActiveXStateException instead of the cast error.
            try {
                this.ocx = ((MediaPlayer.IMediaPlayer2)(this.GetOcx()));
            }
            catch (System.Exception ) {
            }
        }

        /// <summary>
        /// Private backing delegates, one for each public event below. Each starts as null, is
        /// changed only by its synchronized add and remove accessors, and is read by the matching
        /// RaiseOn method.
        /// </summary>
        private _MediaPlayerEvents_DVDNotifyEventHandler dvdNotifyHandler;

        /// <summary>
        /// Backing list for EndOfStream; null means no handlers, and RaiseOnEndOfStream then does
        /// nothing.
        /// </summary>
        private _MediaPlayerEvents_EndOfStreamEventHandler endOfStreamHandler;

        /// <summary>
        /// Backing list for KeyDownEvent. It is separate from Control's own key events, which use
        /// their own storage in the base class.
        /// </summary>
        private _MediaPlayerEvents_KeyDownEventHandler keyDownHandler;

        private _MediaPlayerEvents_KeyUpEventHandler keyUpHandler;

        private _MediaPlayerEvents_KeyPressEventHandler keyPressHandler;

        /// <summary>
        /// Backing list for MouseMoveEvent. It has its own storage, separate from
        /// Control.MouseMove.
        /// </summary>
        private _MediaPlayerEvents_MouseMoveEventHandler mouseMoveHandler;

        private _MediaPlayerEvents_MouseDownEventHandler mouseDownHandler;

        private _MediaPlayerEvents_MouseUpEventHandler mouseUpHandler;

        /// <summary>
        /// Backing list for ClickEvent, kept apart from Control.Click.
        /// </summary>
        private _MediaPlayerEvents_ClickEventHandler clickHandler;

        private _MediaPlayerEvents_DblClickEventHandler dblClickHandler;

        private _MediaPlayerEvents_OpenStateChangeEventHandler openStateChangeHandler;

        private _MediaPlayerEvents_PlayStateChangeEventHandler playStateChangeHandler;

        private _MediaPlayerEvents_ScriptCommandEventHandler scriptCommandHandler;

        private _MediaPlayerEvents_BufferingEventHandler bufferingHandler;

        /// <summary>
        /// Uses plain System.EventHandler, so the Error event carries only whatever EventArgs
        /// RaiseOnError is given.
        /// </summary>
        private System.EventHandler errorHandler;

        private _MediaPlayerEvents_MarkerHitEventHandler markerHitHandler;

        private _MediaPlayerEvents_WarningEventHandler warningHandler;

        /// <summary>
        /// Another plain EventHandler field, for NewStream; no event-specific data travels with it.
        /// </summary>
        private System.EventHandler newStreamHandler;

        private _MediaPlayerEvents_DisconnectEventHandler disconnectHandler;

        private _MediaPlayerEvents_PositionChangeEventHandler positionChangeHandler;

        /// <summary>
        /// Plain EventHandler backing DisplayModeChange, invoked only from
        /// RaiseOnDisplayModeChange.
        /// </summary>
        private System.EventHandler displayModeChangeHandler;

        private _MediaPlayerEvents_ReadyStateChangeEventHandler readyStateChangeHandler;

        /// <summary>
        /// Custom accessors over dvdNotifyHandler. Delegate.Combine appends, so subscribing A, then
        /// B, then A again makes the list A, B, A, and a raise calls A twice. Delegate.Remove drops
        /// the last matching entry, giving A, B, while removing a handler that is absent leaves the
        /// list unchanged. When the last handler goes, the field returns to null.
        /// </summary>
        public event _MediaPlayerEvents_DVDNotifyEventHandler DVDNotify {
            // MethodImplOptions.Synchronized makes the accessor hold the lock on this instance, so
            // concurrent add and remove calls cannot overwrite each other's read-modify-write of
            // the field.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.dvdNotifyHandler = ((_MediaPlayerEvents_DVDNotifyEventHandler)(System.Delegate.Combine(this.dvdNotifyHandler, value)));
            }
            // The remove accessor takes the same instance lock, so an add and a remove racing on
            // this event are applied one after the other.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.dvdNotifyHandler = ((_MediaPlayerEvents_DVDNotifyEventHandler)(System.Delegate.Remove(this.dvdNotifyHandler, value)));
            }
        }

        /// <summary>
        /// Same accessor pattern over endOfStreamHandler. Removing a handler that was never added
        /// does nothing and throws nothing.
        /// </summary>
        public event _MediaPlayerEvents_EndOfStreamEventHandler EndOfStream {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.endOfStreamHandler = ((_MediaPlayerEvents_EndOfStreamEventHandler)(System.Delegate.Combine(this.endOfStreamHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.endOfStreamHandler = ((_MediaPlayerEvents_EndOfStreamEventHandler)(System.Delegate.Remove(this.endOfStreamHandler, value)));
            }
        }

        /// <summary>
        /// Named with an Event suffix, which keeps it distinct from Control.KeyDown; handlers added
        /// to Control.KeyDown are never invoked by RaiseOnKeyDownEvent.
        /// </summary>
        public event _MediaPlayerEvents_KeyDownEventHandler KeyDownEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.keyDownHandler = ((_MediaPlayerEvents_KeyDownEventHandler)(System.Delegate.Combine(this.keyDownHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.keyDownHandler = ((_MediaPlayerEvents_KeyDownEventHandler)(System.Delegate.Remove(this.keyDownHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.KeyUp; only keyUpHandler is invoked when this event is raised.
        /// </summary>
        public event _MediaPlayerEvents_KeyUpEventHandler KeyUpEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.keyUpHandler = ((_MediaPlayerEvents_KeyUpEventHandler)(System.Delegate.Combine(this.keyUpHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.keyUpHandler = ((_MediaPlayerEvents_KeyUpEventHandler)(System.Delegate.Remove(this.keyUpHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.KeyPress, with its own delegate type and backing field.
        /// </summary>
        public event _MediaPlayerEvents_KeyPressEventHandler KeyPressEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.keyPressHandler = ((_MediaPlayerEvents_KeyPressEventHandler)(System.Delegate.Combine(this.keyPressHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.keyPressHandler = ((_MediaPlayerEvents_KeyPressEventHandler)(System.Delegate.Remove(this.keyPressHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.MouseMove. Assigning SendMouseMoveEvents is separate from
        /// subscribing here.
        /// </summary>
        public event _MediaPlayerEvents_MouseMoveEventHandler MouseMoveEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.mouseMoveHandler = ((_MediaPlayerEvents_MouseMoveEventHandler)(System.Delegate.Combine(this.mouseMoveHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.mouseMoveHandler = ((_MediaPlayerEvents_MouseMoveEventHandler)(System.Delegate.Remove(this.mouseMoveHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.MouseDown; it has its own handler list and raiser.
        /// </summary>
        public event _MediaPlayerEvents_MouseDownEventHandler MouseDownEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.mouseDownHandler = ((_MediaPlayerEvents_MouseDownEventHandler)(System.Delegate.Combine(this.mouseDownHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.mouseDownHandler = ((_MediaPlayerEvents_MouseDownEventHandler)(System.Delegate.Remove(this.mouseDownHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.MouseUp; subscriptions here do not reach the base event.
        /// </summary>
        public event _MediaPlayerEvents_MouseUpEventHandler MouseUpEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.mouseUpHandler = ((_MediaPlayerEvents_MouseUpEventHandler)(System.Delegate.Combine(this.mouseUpHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.mouseUpHandler = ((_MediaPlayerEvents_MouseUpEventHandler)(System.Delegate.Remove(this.mouseUpHandler, value)));
            }
        }

        /// <summary>
        /// Distinct from Control.Click; RaiseOnClickEvent calls only the handlers in clickHandler.
        /// </summary>
        public event _MediaPlayerEvents_ClickEventHandler ClickEvent {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.clickHandler = ((_MediaPlayerEvents_ClickEventHandler)(System.Delegate.Combine(this.clickHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.clickHandler = ((_MediaPlayerEvents_ClickEventHandler)(System.Delegate.Remove(this.clickHandler, value)));
            }
        }

        /// <summary>
        /// Stored in dblClickHandler and separate from Control.DoubleClick, which this class does
        /// not raise.
        /// </summary>
        public event _MediaPlayerEvents_DblClickEventHandler DblClick {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.dblClickHandler = ((_MediaPlayerEvents_DblClickEventHandler)(System.Delegate.Combine(this.dblClickHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.dblClickHandler = ((_MediaPlayerEvents_DblClickEventHandler)(System.Delegate.Remove(this.dblClickHandler, value)));
            }
        }

        /// <summary>
        /// Same Combine/Remove pattern. Subscribing does not switch SendOpenStateChangeEvents on.
        /// </summary>
        public event _MediaPlayerEvents_OpenStateChangeEventHandler OpenStateChange {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.openStateChangeHandler = ((_MediaPlayerEvents_OpenStateChangeEventHandler)(System.Delegate.Combine(this.openStateChangeHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.openStateChangeHandler = ((_MediaPlayerEvents_OpenStateChangeEventHandler)(System.Delegate.Remove(this.openStateChangeHandler, value)));
            }
        }

        /// <summary>
        /// Same pattern. Subscribing does not change SendPlayStateChangeEvents.
        /// </summary>
        public event _MediaPlayerEvents_PlayStateChangeEventHandler PlayStateChange {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.playStateChangeHandler = ((_MediaPlayerEvents_PlayStateChangeEventHandler)(System.Delegate.Combine(this.playStateChangeHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.playStateChangeHandler = ((_MediaPlayerEvents_PlayStateChangeEventHandler)(System.Delegate.Remove(this.playStateChangeHandler, value)));
            }
        }

        /// <summary>
        /// Adds and removes handlers for ScriptCommand under the instance lock. A handler added
        /// twice runs twice per raise until it is removed twice.
        /// </summary>
        public event _MediaPlayerEvents_ScriptCommandEventHandler ScriptCommand {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.scriptCommandHandler = ((_MediaPlayerEvents_ScriptCommandEventHandler)(System.Delegate.Combine(this.scriptCommandHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.scriptCommandHandler = ((_MediaPlayerEvents_ScriptCommandEventHandler)(System.Delegate.Remove(this.scriptCommandHandler, value)));
            }
        }

        /// <summary>
        /// Backing list for Buffering; it is independent of the BufferingProgress and
        /// BufferingCount getters.
        /// </summary>
        public event _MediaPlayerEvents_BufferingEventHandler Buffering {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.bufferingHandler = ((_MediaPlayerEvents_BufferingEventHandler)(System.Delegate.Combine(this.bufferingHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.bufferingHandler = ((_MediaPlayerEvents_BufferingEventHandler)(System.Delegate.Remove(this.bufferingHandler, value)));
            }
        }

        /// <summary>
        /// Uses System.EventHandler, and the name does not hide any base Control member, so no
        /// Event suffix is used.
        /// </summary>
        public event System.EventHandler Error {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.errorHandler = ((System.EventHandler)(System.Delegate.Combine(this.errorHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.errorHandler = ((System.EventHandler)(System.Delegate.Remove(this.errorHandler, value)));
            }
        }

        /// <summary>
        /// Backing list for MarkerHit. Removing the only handler sets markerHitHandler back to
        /// null.
        /// </summary>
        public event _MediaPlayerEvents_MarkerHitEventHandler MarkerHit {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.markerHitHandler = ((_MediaPlayerEvents_MarkerHitEventHandler)(System.Delegate.Combine(this.markerHitHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.markerHitHandler = ((_MediaPlayerEvents_MarkerHitEventHandler)(System.Delegate.Remove(this.markerHitHandler, value)));
            }
        }

        /// <summary>
        /// Same pattern; its subscriptions are independent of SendWarningEvents.
        /// </summary>
        public event _MediaPlayerEvents_WarningEventHandler Warning {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.warningHandler = ((_MediaPlayerEvents_WarningEventHandler)(System.Delegate.Combine(this.warningHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.warningHandler = ((_MediaPlayerEvents_WarningEventHandler)(System.Delegate.Remove(this.warningHandler, value)));
            }
        }

        /// <summary>
        /// Plain EventHandler event. Adding null through Combine leaves the list as it was.
        /// </summary>
        public event System.EventHandler NewStream {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.newStreamHandler = ((System.EventHandler)(System.Delegate.Combine(this.newStreamHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.newStreamHandler = ((System.EventHandler)(System.Delegate.Remove(this.newStreamHandler, value)));
            }
        }

        /// <summary>
        /// This event and DetachSink are unrelated in this class: DetachSink ends the COM
        /// connection and never calls RaiseOnDisconnect.
        /// </summary>
        public event _MediaPlayerEvents_DisconnectEventHandler Disconnect {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.disconnectHandler = ((_MediaPlayerEvents_DisconnectEventHandler)(System.Delegate.Combine(this.disconnectHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.disconnectHandler = ((_MediaPlayerEvents_DisconnectEventHandler)(System.Delegate.Remove(this.disconnectHandler, value)));
            }
        }

        /// <summary>
        /// Backing list for PositionChange. Assigning CurrentPosition through the setter above does
        /// not raise it from this class.
        /// </summary>
        public event _MediaPlayerEvents_PositionChangeEventHandler PositionChange {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.positionChangeHandler = ((_MediaPlayerEvents_PositionChangeEventHandler)(System.Delegate.Combine(this.positionChangeHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.positionChangeHandler = ((_MediaPlayerEvents_PositionChangeEventHandler)(System.Delegate.Remove(this.positionChangeHandler, value)));
            }
        }

        /// <summary>
        /// Plain EventHandler event. The DisplayMode setter does not raise it, so handlers run only
        /// when RaiseOnDisplayModeChange is called.
        /// </summary>
        public event System.EventHandler DisplayModeChange {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.displayModeChangeHandler = ((System.EventHandler)(System.Delegate.Combine(this.displayModeChangeHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.displayModeChangeHandler = ((System.EventHandler)(System.Delegate.Remove(this.displayModeChangeHandler, value)));
            }
        }

        /// <summary>
        /// Backing list for ReadyStateChange; the ReadyState getter can still be polled without any
        /// subscription.
        /// </summary>
        public event _MediaPlayerEvents_ReadyStateChangeEventHandler ReadyStateChange {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add {
                this.readyStateChangeHandler = ((_MediaPlayerEvents_ReadyStateChangeEventHandler)(System.Delegate.Combine(this.readyStateChangeHandler, value)));
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove {
                this.readyStateChangeHandler = ((_MediaPlayerEvents_ReadyStateChangeEventHandler)(System.Delegate.Remove(this.readyStateChangeHandler, value)));
            }
        }

        /// <summary>
        /// Invokes every handler in the list in subscription order, with the sender and event
        /// object supplied by the caller. An exception thrown by a handler propagates to the caller
        /// and skips the handlers after it.
        /// </summary>
        internal void RaiseOnDVDNotify(object sender, _MediaPlayerEvents_DVDNotifyEvent e) {
            // The null test is what turns an event with no subscribers into a no-op; without it,
            // invoking the delegate would throw a NullReferenceException.
            if ((this.dvdNotifyHandler != null)) {
                this.dvdNotifyHandler(sender, e);
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly can raise EndOfStream; handlers run on whichever
        /// thread calls this method.
        /// </summary>
        internal void RaiseOnEndOfStream(object sender, _MediaPlayerEvents_EndOfStreamEvent e) {
            if ((this.endOfStreamHandler != null)) {
                this.endOfStreamHandler(sender, e);
            }
        }

        /// <summary>
        /// Raises KeyDownEvent with the caller's arguments; nothing here inspects or changes e.
        /// </summary>
        internal void RaiseOnKeyDownEvent(object sender, _MediaPlayerEvents_KeyDownEvent e) {
            if ((this.keyDownHandler != null)) {
                this.keyDownHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for KeyUpEvent.
        /// </summary>
        internal void RaiseOnKeyUpEvent(object sender, _MediaPlayerEvents_KeyUpEvent e) {
            if ((this.keyUpHandler != null)) {
                this.keyUpHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for KeyPressEvent; e is passed through unchanged.
        /// </summary>
        internal void RaiseOnKeyPressEvent(object sender, _MediaPlayerEvents_KeyPressEvent e) {
            if ((this.keyPressHandler != null)) {
                this.keyPressHandler(sender, e);
            }
        }

        /// <summary>
        /// Calls only mouseMoveHandler. Control.MouseMove subscribers are not involved.
        /// </summary>
        internal void RaiseOnMouseMoveEvent(object sender, _MediaPlayerEvents_MouseMoveEvent e) {
            if ((this.mouseMoveHandler != null)) {
                this.mouseMoveHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for MouseDownEvent.
        /// </summary>
        internal void RaiseOnMouseDownEvent(object sender, _MediaPlayerEvents_MouseDownEvent e) {
            if ((this.mouseDownHandler != null)) {
                this.mouseDownHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for MouseUpEvent.
        /// </summary>
        internal void RaiseOnMouseUpEvent(object sender, _MediaPlayerEvents_MouseUpEvent e) {
            if ((this.mouseUpHandler != null)) {
                this.mouseUpHandler(sender, e);
            }
        }

        /// <summary>
        /// Calls only clickHandler. Control.Click subscribers are not involved.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, _MediaPlayerEvents_ClickEvent e) {
            if ((this.clickHandler != null)) {
                this.clickHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for DblClick.
        /// </summary>
        internal void RaiseOnDblClick(object sender, _MediaPlayerEvents_DblClickEvent e) {
            if ((this.dblClickHandler != null)) {
                this.dblClickHandler(sender, e);
            }
        }

        /// <summary>
        /// Raises OpenStateChange. With two handlers subscribed, both run once per call, in the
        /// order they were added.
        /// </summary>
        internal void RaiseOnOpenStateChange(object sender, _MediaPlayerEvents_OpenStateChangeEvent e) {
            if ((this.openStateChangeHandler != null)) {
                this.openStateChangeHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for PlayStateChange; no PlayState value is read here.
        /// </summary>
        internal void RaiseOnPlayStateChange(object sender, _MediaPlayerEvents_PlayStateChangeEvent e) {
            if ((this.playStateChangeHandler != null)) {
                this.playStateChangeHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for ScriptCommand; the command data travels only inside e.
        /// </summary>
        internal void RaiseOnScriptCommand(object sender, _MediaPlayerEvents_ScriptCommandEvent e) {
            if ((this.scriptCommandHandler != null)) {
                this.scriptCommandHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for Buffering.
        /// </summary>
        internal void RaiseOnBuffering(object sender, _MediaPlayerEvents_BufferingEvent e) {
            if ((this.bufferingHandler != null)) {
                this.bufferingHandler(sender, e);
            }
        }

        /// <summary>
        /// Passes the supplied EventArgs to errorHandler. HasError and the other error getters are
        /// not consulted.
        /// </summary>
        internal void RaiseOnError(object sender, System.EventArgs e) {
            if ((this.errorHandler != null)) {
                this.errorHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for MarkerHit.
        /// </summary>
        internal void RaiseOnMarkerHit(object sender, _MediaPlayerEvents_MarkerHitEvent e) {
            if ((this.markerHitHandler != null)) {
                this.markerHitHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for Warning.
        /// </summary>
        internal void RaiseOnWarning(object sender, _MediaPlayerEvents_WarningEvent e) {
            if ((this.warningHandler != null)) {
                this.warningHandler(sender, e);
            }
        }

        /// <summary>
        /// Passes plain EventArgs to newStreamHandler.
        /// </summary>
        internal void RaiseOnNewStream(object sender, System.EventArgs e) {
            if ((this.newStreamHandler != null)) {
                this.newStreamHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for Disconnect; the COM connection made in CreateSink is not
        /// touched here.
        /// </summary>
        internal void RaiseOnDisconnect(object sender, _MediaPlayerEvents_DisconnectEvent e) {
            if ((this.disconnectHandler != null)) {
                this.disconnectHandler(sender, e);
            }
        }

        /// <summary>
        /// Same null-guarded invoke for PositionChange.
        /// </summary>
        internal void RaiseOnPositionChange(object sender, _MediaPlayerEvents_PositionChangeEvent e) {
            if ((this.positionChangeHandler != null)) {
                this.positionChangeHandler(sender, e);
            }
        }

        /// <summary>
        /// Passes plain EventArgs to displayModeChangeHandler.
        /// </summary>
        internal void RaiseOnDisplayModeChange(object sender, System.EventArgs e) {
            if ((this.displayModeChangeHandler != null)) {
                this.displayModeChangeHandler(sender, e);
            }
        }

        /// <summary>
        /// Last raiser, for ReadyStateChange; it follows the same null-guarded invoke as the
        /// others.
        /// </summary>
        internal void RaiseOnReadyStateChange(object sender, _MediaPlayerEvents_ReadyStateChangeEvent e) {
            if ((this.readyStateChangeHandler != null)) {
                this.readyStateChangeHandler(sender, e);
            }
        }
    }
}
#pragma warning restore 1591
