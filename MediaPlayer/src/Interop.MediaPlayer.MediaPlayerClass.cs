/*
 * Declares a managed wrapper for a COM media player class, plus a small enum of ready states.
 * Constructing MediaPlayerClass asks COM for an instance, and every property and method is extern
 * with a runtime-supplied body. Each call is therefore forwarded to that COM object through the
 * interface member it implements: IMediaPlayer2, MediaPlayer or IMediaBindStream. Events arrive
 * through _MediaPlayerEvents_Event, which is backed by the source interface named in
 * ComSourceInterfaces; that attribute's string is a null-separated list ended by a double null.
 * The wrapper keeps no managed state and enforces no call order or argument ranges, so every value
 * read or written lives only in the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MediaPlayer
{
    /// <summary>
    /// COM class wrapper: creating it asks COM to instantiate the class whose CLSID is given here,
    /// so the Guid must match the registered class. Members have no managed body and are dispatched
    /// to the COM object by the runtime.
    /// </summary>
    [ComImport]
    [Guid("22D6F312-B0F6-11D0-94AB-0080C74C7E95")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("MediaPlayer._MediaPlayerEvents\0\0")]
    public class MediaPlayerClass : IMediaPlayer2, MediaPlayer, _MediaPlayerEvents_Event, IMediaBindStream
    {
        /// <summary>
        /// Both accessors carry the same id 1027, so a late-bound get and a late-bound put reach
        /// one dispatch member, and the COM object tells them apart by invoke kind. The double
        /// passes through with no conversion in either direction.
        /// </summary>
        [DispId(1027)]
        public virtual extern double CurrentPosition { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1027)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1027)] set; }
        /// <summary>
        /// Read-only: with no setter, the compiler rejects any assignment. Each read calls into the
        /// COM object rather than reading a cached value, so two reads taken while media is loading
        /// can differ.
        /// </summary>
        [DispId(1003)]
        public virtual extern double Duration { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1003)] get; }
        /// <summary>
        /// Width and height use adjacent ids 1001 and 1002 but are two separate calls. If the
        /// source changes between the reads, the pair can describe different media.
        /// </summary>
        [DispId(1001)]
        public virtual extern int ImageSourceWidth { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1001)] get; }
        [DispId(1002)]
        public virtual extern int ImageSourceHeight { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1002)] get; }
        /// <summary>
        /// A caller can use this count to loop over GetMarkerTime and GetMarkerName. The wrapper
        /// itself does no range check, so an invalid marker number reaches the COM object
        /// unchanged.
        /// </summary>
        [DispId(1010)]
        public virtual extern int MarkerCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1010)] get; }
        /// <summary>
        /// In COM interop signatures a bool marshals by default as VARIANT_BOOL, so the runtime
        /// maps the object's 0 to false and any nonzero value to true.
        /// </summary>
        [DispId(1011)]
        public virtual extern bool CanScan { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1011)] get; }
        /// <summary>
        /// Nothing in the wrapper ties this flag to the CurrentPosition setter. If the COM object
        /// refuses a seek with a failure HRESULT, the runtime raises it as an exception on the set.
        /// </summary>
        [DispId(1012)]
        public virtual extern bool CanSeek { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1012)] get; }
        [DispId(1047)]
        public virtual extern bool CanSeekToMarkers { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1047)] get; }
        /// <summary>
        /// The setter sends the number with no check against MarkerCount; the getter and setter
        /// share id 1029.
        /// </summary>
        [DispId(1029)]
        public virtual extern int CurrentMarker { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1029)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1029)] set; }
        /// <summary>
        /// On get, the marshaller copies the returned BSTR into a new managed string and frees the
        /// BSTR, and a null BSTR comes back as null. On set, the managed string is converted to a
        /// fresh BSTR just for the call.
        /// </summary>
        [DispId(1026)]
        public virtual extern string FileName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1026)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1026)] set; }
        /// <summary>
        /// Get-only string marshalled like FileName, so every read allocates a new managed string;
        /// do not compare the results by reference.
        /// </summary>
        [DispId(1009)]
        public virtual extern string SourceLink { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1009)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// In a COM signature, DateTime marshals as an OLE Automation DATE: a double counting days
        /// and fractions of a day from the OLE epoch. For example, a raw value one and a half days
        /// past the epoch arrives as noon of the following day.
        /// </summary>
        [DispId(1036)]
        public virtual extern DateTime CreationDate { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1036)] get; }
        [DispId(1038)]
        public virtual extern string ErrorCorrection { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1038)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// A plain 32-bit int with no unit conversion in the wrapper; any scaling is whatever the
        /// COM object applies.
        /// </summary>
        [DispId(1037)]
        public virtual extern int Bandwidth { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1037)] get; }
        /// <summary>
        /// Returned as a raw int rather than an enum, so callers must compare it against numbers
        /// the COM object defines.
        /// </summary>
        [DispId(1060)]
        public virtual extern int SourceProtocol { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1060)] get; }
        /// <summary>
        /// The received, recovered and lost counts come from three independent reads. A ratio built
        /// from them can mix counts taken at slightly different moments.
        /// </summary>
        [DispId(1039)]
        public virtual extern int ReceivedPackets { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1039)] get; }
        [DispId(1040)]
        public virtual extern int RecoveredPackets { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1040)] get; }
        [DispId(1041)]
        public virtual extern int LostPackets { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1041)] get; }
        [DispId(1042)]
        public virtual extern int ReceptionQuality { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1042)] get; }
        /// <summary>
        /// Get-only int that is re-read from the COM object on every access.
        /// </summary>
        [DispId(1043)]
        public virtual extern int BufferingCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1043)] get; }
        [DispId(1058)]
        public virtual extern bool IsBroadcast { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1058)] get; }
        /// <summary>
        /// Nothing pushes updates through this property. A progress display has to re-read it, for
        /// example on a timer or inside an event handler.
        /// </summary>
        [DispId(1080)]
        public virtual extern int BufferingProgress { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1080)] get; }
        /// <summary>
        /// The channel and contact strings with ids 1050 to 1055 are separate BSTR reads. Any of
        /// them comes back null when the COM object returns a null BSTR, so guard before calling
        /// string members on the result.
        /// </summary>
        [DispId(1050)]
        public virtual extern string ChannelName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1050)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1051)]
        public virtual extern string ChannelDescription { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1051)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1052)]
        public virtual extern string ChannelURL { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1052)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1053)]
        public virtual extern string ContactAddress { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1053)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1054)]
        public virtual extern string ContactPhone { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1054)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1055)]
        public virtual extern string ContactEmail { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1055)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Read-write double with no clamping here; a value the COM object rejects surfaces as an
        /// exception from the setter.
        /// </summary>
        [DispId(1070)]
        public virtual extern double BufferingTime { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1070)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1070)] set; }
        /// <summary>
        /// The new value goes to the COM object at once. Whether it must be set before Open or
        /// FileName is decided by that object, because the wrapper imposes no order.
        /// </summary>
        [DispId(1017)]
        public virtual extern bool AutoStart { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1017)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1017)] set; }
        [DispId(1018)]
        public virtual extern bool AutoRewind { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1018)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1018)] set; }
        /// <summary>
        /// Passed through unchanged and not clamped. A value the object refuses comes back as a
        /// failure HRESULT and is thrown.
        /// </summary>
        [DispId(1028)]
        public virtual extern double Rate { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1028)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1028)] set; }
        /// <summary>
        /// The three flags with ids 1013 to 1015 change only a setting on the COM object. Any
        /// events it then raises reach managed handlers through the event interface the class
        /// implements.
        /// </summary>
        [DispId(1013)]
        public virtual extern bool SendKeyboardEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1013)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1013)] set; }
        [DispId(1014)]
        public virtual extern bool SendMouseClickEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1014)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1014)] set; }
        [DispId(1015)]
        public virtual extern bool SendMouseMoveEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1015)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1015)] set; }
        /// <summary>
        /// The int is sent verbatim; zero and negative values are not filtered by the wrapper.
        /// </summary>
        [DispId(1030)]
        public virtual extern int PlayCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1030)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1030)] set; }
        [DispId(1025)]
        public virtual extern bool ClickToPlay { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1025)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1025)] set; }
        [DispId(1035)]
        public virtual extern bool AllowScan { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1035)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1035)] set; }
        [DispId(1021)]
        public virtual extern bool EnableContextMenu { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1021)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1021)] set; }
        /// <summary>
        /// Raw int setting, stored and validated only by the COM object.
        /// </summary>
        [DispId(1044)]
        public virtual extern int CursorType { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1044)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1044)] set; }
        /// <summary>
        /// A caller can use this count to bound the index passed to GetCodecInstalled,
        /// GetCodecDescription and GetCodecURL. None of those methods checks the index in managed
        /// code.
        /// </summary>
        [DispId(1057)]
        public virtual extern int CodecCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1057)] get; }
        [DispId(1056)]
        public virtual extern bool AllowChangeDisplaySize { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1056)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1056)] set; }
        /// <summary>
        /// Duration returns only a double and carries no validity flag of its own, so this separate
        /// read is the only signal in the wrapper for whether that number can be relied on.
        /// </summary>
        [DispId(1059)]
        public virtual extern bool IsDurationValid { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1059)] get; }
        /// <summary>
        /// A raw int rather than an enum, unlike PlayState and ReadyState, so any mapping to named
        /// states is left to the caller.
        /// </summary>
        [DispId(1061)]
        public virtual extern int OpenState { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1061)] get; }
        /// <summary>
        /// Subscribing to an event in managed code does not set this or its neighbouring Send
        /// flags; each is changed only by assigning it here.
        /// </summary>
        [DispId(1062)]
        public virtual extern bool SendOpenStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1062)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1062)] set; }
        [DispId(1063)]
        public virtual extern bool SendWarningEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1063)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1063)] set; }
        [DispId(1064)]
        public virtual extern bool SendErrorEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1064)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1064)] set; }
        /// <summary>
        /// An enum return crosses as a 32-bit integer, so a number with no named member still
        /// arrives and falls through every case of a switch.
        /// </summary>
        [DispId(1068)]
        public virtual extern MPPlayStateConstants PlayState { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1068)] get; }
        [DispId(1069)]
        public virtual extern bool SendPlayStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1069)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1069)] set; }
        /// <summary>
        /// The setter sends the enum's underlying integer. Casting an arbitrary int to the enum
        /// compiles and is sent without validation.
        /// </summary>
        [DispId(1032)]
        public virtual extern MPDisplaySizeConstants DisplaySize { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1032)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1032)] set; }
        [DispId(1020)]
        public virtual extern bool InvokeURLs { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1020)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1020)] set; }
        /// <summary>
        /// A BSTR in both directions; assigning null sends a null BSTR rather than an empty one.
        /// </summary>
        [DispId(1082)]
        public virtual extern string BaseURL { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1082)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1082)] set; }
        [DispId(1083)]
        public virtual extern string DefaultFrame { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1083)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1083)] set; }
        /// <summary>
        /// HasError, ErrorDescription and ErrorCode are three separate reads. The object's error
        /// may change between them, so read them together right after a failure.
        /// </summary>
        [DispId(1065)]
        public virtual extern bool HasError { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1065)] get; }
        [DispId(1066)]
        public virtual extern string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1066)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1067)]
        public virtual extern int ErrorCode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1067)] get; }
        [DispId(1045)]
        public virtual extern bool AnimationAtStart { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1045)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1045)] set; }
        [DispId(1022)]
        public virtual extern bool TransparentAtStart { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1022)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1022)] set; }
        /// <summary>
        /// The ids 15 to 37 in this block sit apart from the 1000 range. Only the attribute value
        /// matters to dispatch, not where the member sits in the class.
        /// </summary>
        [DispId(19)]
        public virtual extern int Volume { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(19)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(19)] set; }
        /// <summary>
        /// Int passed unchanged with no range check in the wrapper.
        /// </summary>
        [DispId(20)]
        public virtual extern int Balance { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(20)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(20)] set; }
        /// <summary>
        /// -525 is the stock OLE dispatch id for a ready-state property, which is why it is
        /// negative. Hosts look up stock properties by that id, so it must not be renumbered.
        /// </summary>
        [DispId(-525)]
        public virtual extern MPReadyStateConstants ReadyState { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(-525)] get; }
        /// <summary>
        /// Start and end are set by two independent calls, and the wrapper does not keep start at
        /// or below end. Order the two assignments as the COM object requires.
        /// </summary>
        [DispId(15)]
        public virtual extern double SelectionStart { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(15)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(15)] set; }
        [DispId(16)]
        public virtual extern double SelectionEnd { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(16)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(16)] set; }
        /// <summary>
        /// The visibility flags with ids 22 to 29 are each sent as a VARIANT_BOOL and are applied
        /// by the COM object alone.
        /// </summary>
        [DispId(22)]
        public virtual extern bool ShowDisplay { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(22)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(22)] set; }
        [DispId(23)]
        public virtual extern bool ShowControls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(23)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(23)] set; }
        [DispId(24)]
        public virtual extern bool ShowPositionControls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(24)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(24)] set; }
        [DispId(26)]
        public virtual extern bool ShowTracker { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(26)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(26)] set; }
        [DispId(27)]
        public virtual extern bool EnablePositionControls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(27)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(27)] set; }
        [DispId(29)]
        public virtual extern bool EnableTracker { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(29)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(29)] set; }
        /// <summary>
        /// -514 is the stock OLE dispatch id for an enabled property, shared with other controls
        /// that expose the same stock member.
        /// </summary>
        [DispId(-514)]
        public virtual extern bool Enabled { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(-514)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(-514)] set; }
        /// <summary>
        /// uint keeps the full 32-bit pattern with no sign. Converting it to a signed colour type
        /// needs an explicit cast, or values with the top bit set overflow in checked code.
        /// </summary>
        [DispId(36)]
        public virtual extern uint DisplayForeColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(36)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(36)] set; }
        [DispId(37)]
        public virtual extern uint DisplayBackColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(37)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(37)] set; }
        /// <summary>
        /// Enum set and get both cross as integers; an out-of-range cast value is passed as-is.
        /// </summary>
        [DispId(32)]
        public virtual extern MPDisplayModeConstants DisplayMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(32)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(32)] set; }
        [DispId(1103)]
        public virtual extern bool VideoBorder3D { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1103)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1103)] set; }
        /// <summary>
        /// Int width passed through unchanged; negative values are not rejected here.
        /// </summary>
        [DispId(1101)]
        public virtual extern int VideoBorderWidth { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1101)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1101)] set; }
        /// <summary>
        /// Same unsigned 32-bit handling as the display colours.
        /// </summary>
        [DispId(1102)]
        public virtual extern uint VideoBorderColor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1102)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1102)] set; }
        [DispId(1088)]
        public virtual extern bool ShowGotoBar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1088)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1088)] set; }
        [DispId(1086)]
        public virtual extern bool ShowStatusBar { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1086)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1086)] set; }
        [DispId(1084)]
        public virtual extern bool ShowCaptioning { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1084)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1084)] set; }
        [DispId(1107)]
        public virtual extern bool ShowAudioControls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1107)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1107)] set; }
        /// <summary>
        /// String setting marshalled as a BSTR in both directions; null is sent as a null BSTR.
        /// </summary>
        [DispId(1085)]
        public virtual extern string CaptioningID { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1085)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1085)] set; }
        [DispId(1089)]
        public virtual extern bool Mute { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1089)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1089)] set; }
        [DispId(1093)]
        public virtual extern bool CanPreview { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1093)] get; }
        /// <summary>
        /// Nothing in the wrapper checks CanPreview before this setter runs; any refusal by the COM
        /// object comes back as an exception.
        /// </summary>
        [DispId(1091)]
        public virtual extern bool PreviewMode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1091)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1091)] set; }
        [DispId(1094)]
        public virtual extern bool HasMultipleItems { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1094)] get; }
        /// <summary>
        /// Raw int; the wrapper attaches no meaning to its value.
        /// </summary>
        [DispId(1095)]
        public virtual extern int Language { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1095)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1095)] set; }
        /// <summary>
        /// Int selection sent without a check against StreamCount.
        /// </summary>
        [DispId(1096)]
        public virtual extern int AudioStream { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1096)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1096)] set; }
        /// <summary>
        /// The three SAMI string properties, ids 1097 to 1099, each marshal as a BSTR both ways,
        /// with the same null handling as FileName.
        /// </summary>
        [DispId(1097)]
        public virtual extern string SAMIStyle { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1097)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1097)] set; }
        [DispId(1098)]
        public virtual extern string SAMILang { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1098)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1098)] set; }
        [DispId(1099)]
        public virtual extern string SAMIFileName { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1099)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1099)] set; }
        /// <summary>
        /// A caller can use this count to bound the stream number taken by StreamSelect,
        /// GetStreamName, GetStreamGroup and GetStreamSelected, none of which checks it here.
        /// </summary>
        [DispId(1100)]
        public virtual extern int StreamCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1100)] get; }
        /// <summary>
        /// Get-only BSTR; a new managed string is produced on each read.
        /// </summary>
        [DispId(1106)]
        public virtual extern string ClientId { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1106)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(1113)]
        public virtual extern int ConnectionSpeed { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1113)] get; }
        /// <summary>
        /// -500 is the stock OLE dispatch id for an auto-size property, hence the negative number.
        /// </summary>
        [DispId(-500)]
        public virtual extern bool AutoSize { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(-500)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(-500)] set; }
        [DispId(1108)]
        public virtual extern bool EnableFullScreenControls { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1108)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1108)] set; }
        /// <summary>
        /// Typed as object, so the caller gets a late-bound value and must cast it to a known
        /// interface or use dynamic to reach its members.
        /// </summary>
        [DispId(1109)]
        public virtual extern object ActiveMovie { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1109)] get; }
        /// <summary>
        /// Like ActiveMovie, an untyped object whose members are reachable only through a cast or
        /// late binding.
        /// </summary>
        [DispId(1110)]
        public virtual extern object NSPlay { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1110)] get; }
        [DispId(1112)]
        public virtual extern bool WindowlessVideo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1112)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [param: In] [DispId(1112)] set; }
        /// <summary>
        /// Returns a typed interface; the runtime wraps the returned pointer in a runtime-callable
        /// wrapper, so members are called directly.
        /// </summary>
        [DispId(1500)]
        public virtual extern IMediaPlayerDvd DVD { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(1500)] get; }
        /// <summary>
        /// A caller can use this count to bound the entry numbers taken by GetCurrentEntry,
        /// SetCurrentEntry, GetMediaParameter and GetMediaParameterName; none is range-checked
        /// here.
        /// </summary>
        [DispId(2030)]
        public virtual extern int EntryCount { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)] [DispId(2030)] get; }
        /// <summary>
        /// Each DispId must match the dispatch id in the type library, or late-bound calls reach
        /// the wrong member or fail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2001)]
        public virtual extern void Play();
        /// <summary>
        /// Stop is 2003 and Pause is 2002, so the ids do not follow declaration order. Renumbering
        /// them to match the order would swap the two actions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2003)]
        public virtual extern void Stop();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2002)]
        public virtual extern void Pause();
        /// <summary>
        /// Methods here are not PreserveSig: the runtime checks the COM method's HRESULT and throws
        /// on failure, while the retval out-parameter becomes this double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2004)]
        public virtual extern double GetMarkerTime([In] int MarkerNum);
        /// <summary>
        /// The returned BSTR is copied into a managed string and freed; a null BSTR becomes null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMarkerName([In] int MarkerNum);
        /// <summary>
        /// DispId -552 is the standard dispatch id reserved for an about box, so this one is not
        /// numbered in the 2000 range like its neighbours.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(-552)]
        public virtual extern void AboutBox();
        /// <summary>
        /// The codec number is unchecked, and the VARIANT_BOOL result maps 0 to false and any other
        /// value to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2007)]
        public virtual extern bool GetCodecInstalled([In] int CodecNum);
        /// <summary>
        /// Same unchecked codec index as GetCodecInstalled; the result is copied from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecDescription([In] int CodecNum);
        /// <summary>
        /// Same index handling as GetCodecDescription; a null BSTR result becomes a null string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2009)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecURL([In] int CodecNum);
        /// <summary>
        /// The enum argument crosses as its underlying integer, so a value with no named member is
        /// still sent.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2011)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMoreInfoURL([In] MPMoreInfoType MoreInfoType);
        /// <summary>
        /// Same enum-to-integer argument passing as GetMoreInfoURL; the returned BSTR is copied and
        /// freed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2016)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaInfoString([In] MPMediaInfoType MediaInfoType);
        /// <summary>
        /// No arguments or result; only a failure HRESULT has an effect here, surfacing as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2006)]
        public virtual extern void Cancel();
        /// <summary>
        /// The file name crosses as a BSTR; a null string is passed as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2010)]
        public virtual extern void Open([In, MarshalAs(UnmanagedType.BStr)] string bstrFileName);
        /// <summary>
        /// DispId 53 sits outside the 2000 range used by the other player methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(53)]
        public virtual extern bool IsSoundCardEnabled();
        /// <summary>
        /// Next is 2023 and Previous is 2022; like Stop and Pause, they are declared against id
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2023)]
        public virtual extern void Next();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2022)]
        public virtual extern void Previous();
        /// <summary>
        /// The stream number goes to the COM object as-is; a number it rejects comes back as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2015)]
        public virtual extern void StreamSelect([In] int StreamNum);
        /// <summary>
        /// FastForward and FastReverse use consecutive ids 2024 and 2025 and take no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2024)]
        public virtual extern void FastForward();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2025)]
        public virtual extern void FastReverse();
        /// <summary>
        /// Unchecked stream number and a BSTR result copied into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2019)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetStreamName([In] int StreamNum);
        /// <summary>
        /// Returns a plain int group number, and the stream number is not validated before the
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2020)]
        public virtual extern int GetStreamGroup([In] int StreamNum);
        /// <summary>
        /// VARIANT_BOOL result for one stream; the wrapper does no checking of its own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2021)]
        public virtual extern bool GetStreamSelected([In] int StreamNum);
        /// <summary>
        /// Both in-arguments are passed in declared order. The name is converted to a BSTR for the
        /// call and freed after it returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaParameter([In] int EntryNum, [In, MarshalAs(UnmanagedType.BStr)] string bstrParameterName);
        /// <summary>
        /// Both ints pass unchecked. Index selects among one entry's parameter names, counted by
        /// the COM object rather than here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2029)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaParameterName([In] int EntryNum, [In] int Index);
        /// <summary>
        /// Entry selection is a method pair rather than a property. This call goes back to the COM
        /// object each time instead of remembering the last SetCurrentEntry value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2031)]
        public virtual extern int GetCurrentEntry();
        /// <summary>
        /// The entry number is sent without a check against EntryCount; any refusal surfaces as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2032)]
        public virtual extern void SetCurrentEntry([In] int EntryNumber);
        /// <summary>
        /// The enum index is sent as its underlying integer, so a cast value outside the named set
        /// is not blocked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2033)]
        public virtual extern void ShowDialog([In] MPShowDialogConstants mpDialogIndex);
        /// <summary>
        /// This member has no DispId, so it is reached only through the vtable of the interface
        /// that declares it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void LoadMoniker([In, MarshalAs(UnmanagedType.BStr)] string bszTransferContext, [In, MarshalAs(UnmanagedType.BStr)] string bszUrl);
    }

    /// <summary>
    /// Values skip 2, so casting a raw state to this enum can give a value with no named member;
    /// code should not assume the range is contiguous.
    /// </summary>
    public enum ReadyStateConstants
    {
        /// <summary>
        /// Zero is the default of any enum type, so a field or array slot of this type that was
        /// never assigned reads as amvUninitialized.
        /// </summary>
        amvUninitialized = 0,
        amvLoading = 1,
        /// <summary>
        /// Declared values run 0, 1, 3, 4, so Enum.GetValues yields exactly those four, and an
        /// ordering comparison such as state &gt;= amvInteractive still ranks values correctly.
        /// </summary>
        amvInteractive = 3,
        /// <summary>
        /// The highest declared value; an equality test against it does not match an out-of-range
        /// cast such as 5.
        /// </summary>
        amvComplete = 4,
    }
}
