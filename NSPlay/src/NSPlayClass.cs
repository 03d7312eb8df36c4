/*
 * Lets managed code create a COM object and drive it through playback-style calls (open, play,
 * pause, stop), marker and codec queries, and streaming, network and display settings, while the
 * object reports back through events. No member has a managed body: the methods and property
 * accessors are extern with InternalCall, so the runtime forwards each call to the COM object and
 * converts arguments and results, with strings passed as BSTRs. Play, for instance, can be reached
 * three ways: through the public method on an NSPlayClass reference, or through the explicit
 * INSPlay or INSOPlay implementation after a cast to that interface. The managed side declares no
 * fields, so nothing is cached and each property read goes back to the object. Events run the
 * other way, from the object to handlers attached through the public events.
 */
namespace NSPlay
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The wrapper class for the COM component "NSPlay".
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("NSPlay.DNSPlayEvents\0\0")]
    [Guid("2179C5D3-EBFF-11CF-B6FD-00AA00B4E220")]
    [ClassInterface(ClassInterfaceType.None)]
    public class NSPlayClass : INSPlay1, NSPlay, DNSPlayEvents_Event, INSPlay, INSOPlay, DNSOPlayEvents
    {
        /// <summary>
        /// These are the members visible on an NSPlayClass reference. Each carries a dispatch id
        /// that late-bound callers use to find it, so an id must stay unique and unchanged even if
        /// a member is renamed or moved. Because the method is extern with InternalCall, the
        /// runtime supplies the call into the COM object. It is virtual, so a derived class can
        /// override it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2001)]
        public virtual extern void Play();

        /// <summary>
        /// The dispatch ids on the public methods run from 2001 to 2010 in declaration order, with
        /// AboutBox as the only exception. Inserting a new method does not renumber the others,
        /// because each id is fixed by its own attribute rather than by its position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2002)]
        public virtual extern void Pause();

        /// <summary>
        /// Unlike the event methods further down, this declaration has no PreserveSig. A failure
        /// code returned by the COM object is therefore turned into a managed exception at the call
        /// site instead of being silently dropped.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2003)]
        public virtual extern void Stop();

        /// <summary>
        /// MarkerNum is passed by value and is not range-checked on the managed side. Whatever the
        /// COM object does with an out-of-range number reaches the caller unchanged, either as its
        /// result or as an exception raised from its failure code. MarkerCount is read separately
        /// and is never consulted here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2004)]
        public virtual extern double GetMarkerTime([In] int MarkerNum);

        /// <summary>
        /// The marker name comes back as a BSTR that the interop marshaler converts into a managed
        /// string. The caller therefore receives an ordinary string and does not manage any native
        /// memory.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMarkerName([In] int MarkerNum);

        /// <summary>
        /// This is the only public method whose dispatch id is negative, placing it outside the
        /// 2001–2010 run. Late-bound callers reach it by that exact id, so the value has to stay as
        /// written.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();

        /// <summary>
        /// Takes no arguments and returns nothing. The effect of the call is determined entirely by
        /// the COM object, and no managed state changes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2006)]
        public virtual extern void Cancel();

        /// <summary>
        /// The result comes back from the COM object as a bool. CodecNum is forwarded without any
        /// check against CodecCount.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2007)]
        public virtual extern bool GetCodecInstalled([In] int CodecNum);

        /// <summary>
        /// Uses the same codec index as GetCodecInstalled and GetCodecURL, so the three methods
        /// together describe one codec entry. The text arrives as a BSTR and is converted into a
        /// managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecDescription([In] int CodecNum);

        /// <summary>
        /// Follows the same marshaling pattern as GetCodecDescription. The index is forwarded
        /// unchecked and the returned BSTR becomes a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2009)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecURL([In] int CodecNum);

        /// <summary>
        /// The managed string is converted into a BSTR for the duration of the call. This public
        /// Open has dispatch id 2010, while INSPlay.Open reaches the object through the interface,
        /// with no dispatch id of its own declared here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2010)]
        public virtual extern void Open([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        // INSPlay

        extern int INSPlay.ImageSourceWidth
        {
            // The members in this section implement INSPlay explicitly, so code reaches them only
            // through an INSPlay reference. Read-only properties declare only a get accessor, and
            // each accessor carries its own InternalCall attribute because an extern property
            // needs the attribute on every accessor.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.ImageSourceHeight
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern double INSPlay.Duration
        {
            // Read fresh from the COM object on every access. IsDurationValid is a separate
            // property served by its own call, so reading one does not refresh or cache the other.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSPlay.Author
        {
            // String properties such as this one are marked to return BSTRs, which the marshaler
            // converts into managed strings. The metadata properties that follow all use the same
            // pattern.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.Copyright
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.Description
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.Rating
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.Title
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.SourceLink
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern int INSPlay.MarkerCount
        {
            // Returns the count straight from the COM object. Nothing in this class ties the count
            // to the MarkerNum range accepted by GetMarkerTime or GetMarkerName.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.CanScan
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.CanSeek
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.CanSeekToMarkers
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern DateTime INSPlay.CreationDate
        {
            // The value reaches managed code as a DateTime produced by the interop layer. The
            // class does no date conversion of its own.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.Bandwidth
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSPlay.ErrorCorrection
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern bool INSPlay.AutoStart
        {
            // Settable properties pair a get with a set. The In attribute on each setter's value
            // marks the value as flowing only into the COM object.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.AutoRewind
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.AllowChangeControlType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.InvokeURLs
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableContextMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.TransparentAtStart
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.TransparentOnStop
        {
            // FHidden on both accessors hides this property from type-library browsers. Code can
            // still read and write it through INSPlay.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [param: In]
            set;
        }

        extern bool INSPlay.ClickToPlay
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern string INSPlay.FileName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter converts the managed string into a BSTR for the call. Whatever the object
            // does after the name changes happens on the COM side.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A read returns the position the object currently reports, and a write passes the double
        /// straight through. No clamping against Duration happens here.
        /// </summary>
        extern double INSPlay.CurrentPosition
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern double INSPlay.Rate
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.CurrentMarker
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.PlayCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.CurrentState
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.DisplaySize
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Exposed as a plain int with only a getter. The value is passed through to the caller
        /// without interpretation.
        /// </summary>
        extern int INSPlay.MainWindow
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.ControlType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.AllowScan
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendKeyboardEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendMouseClickEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendMouseMoveEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendStateChangeEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.ReceivedPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.RecoveredPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.LostPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.ReceptionQuality
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.BufferingCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.CursorType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.AnimationAtStart
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.AnimationOnStop
        {
            // Hidden from type-library browsers in the same way as TransparentOnStop, but it can
            // still be read and written through the interface.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [param: In]
            set;
        }

        /// <summary>
        /// This is the INSPlay implementation of Play, separate from the public Play above and
        /// without a dispatch id of its own. A caller holding an INSPlay reference is bound here
        /// rather than to the public method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.Play();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.Stop();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern double INSPlay.GetMarkerTime([In] int MarkerNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string INSPlay.GetMarkerName([In] int MarkerNum);

        /// <summary>
        /// The channel and contact properties that follow are read-only BSTR getters. Each one
        /// crosses to the COM object independently when it is read.
        /// </summary>
        extern string INSPlay.ChannelName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.ChannelDescription
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.ChannelURL
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.ContactAddress
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.ContactPhone
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSPlay.ContactEmail
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern bool INSPlay.AllowChangeDisplaySize
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.CodecCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.IsBroadcast
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.IsDurationValid
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.SourceProtocol
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.OpenState
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.SendOpenStateChangeEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendWarningEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.SendErrorEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.HasError
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSPlay.ErrorDescription
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern int INSPlay.ErrorCode
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSPlay.PlayState
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSPlay.SendPlayStateChangeEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern double INSPlay.BufferingTime
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Each network setting below is an independent get/set pair forwarded to the COM object.
        /// This class imposes no order between a flag such as UseFixedUDPPort and its related value
        /// such as FixedUDPPort.
        /// </summary>
        extern bool INSPlay.UseFixedUDPPort
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// The port is an int and is not range-checked on the managed side. Any value the caller
        /// sets is handed to the COM object as is.
        /// </summary>
        extern int INSPlay.FixedUDPPort
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.UseHTTPProxy
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableAutoProxy
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// The host name travels as a BSTR in both directions. Empty and null handling is left to
        /// the marshaler and the COM object.
        /// </summary>
        extern string INSPlay.HTTPProxyHost
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Like FixedUDPPort, this is an unchecked int forwarded directly to the object.
        /// </summary>
        extern int INSPlay.HTTPProxyPort
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableMulticast
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableUDP
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableTCP
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSPlay.EnableHTTP
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSPlay.BufferingProgress
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSPlay.BaseURL
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        extern string INSPlay.DefaultFrame
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The INSPlay implementation of AboutBox. Calls made through the interface reach the
        /// object by the interface's own binding, not through the public method's negative dispatch
        /// id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.AboutBox();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.Cancel();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool INSPlay.GetCodecInstalled([In] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string INSPlay.GetCodecDescription([In] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string INSPlay.GetCodecURL([In] int CodecNum);

        /// <summary>
        /// The INSPlay implementation of Open. It takes the same BSTR-marshaled file name as the
        /// public Open.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSPlay.Open([In] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);

        // INSOPlay

        extern int INSOPlay.ImageSourceWidth
        {
            // The INSOPlay members in this section repeat INSPlay's names and types. They are
            // implemented explicitly so that each interface gets its own members and the two sets
            // do not collide on the class.
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.ImageSourceHeight
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern double INSOPlay.Duration
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSOPlay.Author
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSOPlay.Copyright
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSOPlay.Description
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSOPlay.Rating
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSOPlay.Title
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern string INSOPlay.SourceLink
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern int INSOPlay.MarkerCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSOPlay.CanScan
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSOPlay.CanSeek
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern bool INSOPlay.CanSeekToMarkers
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern DateTime INSOPlay.CreationDate
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.Bandwidth
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern string INSOPlay.ErrorCorrection
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        extern bool INSOPlay.AutoStart
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.AutoRewind
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.AllowChangeControlType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.InvokeURLs
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.EnableContextMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.TransparentAtStart
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.TransparentOnStop
        {
            // Hidden from type-library browsers like its INSPlay counterpart, and reachable only
            // through an INSOPlay reference.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [param: In]
            set;
        }

        extern bool INSOPlay.ClickToPlay
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern string INSOPlay.FileName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        extern double INSOPlay.CurrentPosition
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern double INSOPlay.Rate
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSOPlay.CurrentMarker
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSOPlay.PlayCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSOPlay.CurrentState
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.DisplaySize
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSOPlay.MainWindow
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.ControlType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.AllowScan
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.SendKeyboardEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.SendMouseClickEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.SendMouseMoveEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.SendStateChangeEvents
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern int INSOPlay.ReceivedPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.RecoveredPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.LostPackets
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.ReceptionQuality
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.BufferingCount
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        extern int INSOPlay.CursorType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.AnimationAtStart
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        extern bool INSOPlay.AnimationOnStop
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [param: In]
            set;
        }

        /// <summary>
        /// The third route to Play, used when the caller holds an INSOPlay reference. Like the
        /// others, it has no managed body.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSOPlay.Play();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSOPlay.Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void INSOPlay.Stop();

        [MethodImpl(MethodImplOptions.InternalCall)]
        extern double INSOPlay.GetMarkerTime([In] int MarkerNum);

        /// <summary>
        /// Returns a BSTR that is converted into a managed string, the same as GetMarkerName on the
        /// class and on INSPlay.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        extern string INSOPlay.GetMarkerName([In] int MarkerNum);

        // DNSPlayEvents_Event: the events share their names with the DNSOPlayEvents methods, so those
        // are implemented explicitly below.

        public virtual extern event DNSPlayEvents_KeyDownEventHandler KeyDown;
        /// <summary>
        /// The ComSourceInterfaces attribute on the class names the event source interface, with
        /// null characters delimiting the list. Handlers attach through these events, whose extern
        /// add and remove accessors have no managed body.
        /// </summary>
        public virtual extern event DNSPlayEvents_KeyUpEventHandler KeyUp;
        public virtual extern event DNSPlayEvents_KeyPressEventHandler KeyPress;
        public virtual extern event DNSPlayEvents_MouseDownEventHandler MouseDown;
        public virtual extern event DNSPlayEvents_MouseUpEventHandler MouseUp;
        public virtual extern event DNSPlayEvents_ClickEventHandler Click;
        public virtual extern event DNSPlayEvents_DblClickEventHandler DblClick;
        public virtual extern event DNSPlayEvents_MouseMoveEventHandler MouseMove;
        /// <summary>
        /// Carries two strings from the object to handlers. The handler delegate type defines their
        /// exact signature.
        /// </summary>
        public virtual extern event DNSPlayEvents_ScriptCommandEventHandler ScriptCommand;
        public virtual extern event DNSPlayEvents_EndOfStreamEventHandler EndOfStream;
        public virtual extern event DNSPlayEvents_BufferingEventHandler Buffering;
        public virtual extern event DNSPlayEvents_DisconnectEventHandler Disconnect;
        public virtual extern event DNSPlayEvents_StateChangeEventHandler StateChange;
        public virtual extern event DNSPlayEvents_MarkerHitEventHandler MarkerHit;
        public virtual extern event DNSPlayEvents_AutoStartFailureEventHandler AutoStartFailure;
        public virtual extern event DNSPlayEvents_NewStreamEventHandler NewStream;
        public virtual extern event DNSPlayEvents_WarningEventHandler Warning;
        public virtual extern event DNSPlayEvents_ErrorEventHandler Error;
        public virtual extern event DNSPlayEvents_OpenStateChangeEventHandler OpenStateChange;
        /// <summary>
        /// This is the last event in the list. It shares its name with no DNSOPlayEvents method in
        /// this class, so no explicit counterpart exists for it below.
        /// </summary>
        public virtual extern event DNSPlayEvents_PlayStateChangeEventHandler PlayStateChange;

        // DNSOPlayEvents

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.KeyDown([In] short KeyCode, [In] short ShiftState);

        /// <summary>
        /// These event methods are declared with PreserveSig, so their signatures are taken
        /// literally and no failure code is turned into an exception. Each one is an explicit
        /// DNSOPlayEvents implementation and so does not clash with the same-named public event
        /// above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.KeyUp([In] short KeyCode, [In] short ShiftState);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.KeyPress([In] short CharacterCode);

        /// <summary>
        /// The ComAliasName attributes mark x and y as pixel-coordinate types from stdole. On the
        /// managed side they remain plain ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.MouseDown([In] short Button, [In] short ShiftState, [In] [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In] [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.MouseUp([In] short Button, [In] short ShiftState, [In] [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In] [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.Click([In] short Button, [In] short ShiftState, [In] [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In] [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.DblClick([In] short Button, [In] short ShiftState, [In] [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In] [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.MouseMove([In] short Button, [In] short ShiftState, [In] [ComAliasName("stdole.OLE_XPOS_PIXELS")] int x, [In] [ComAliasName("stdole.OLE_YPOS_PIXELS")] int y);

        /// <summary>
        /// Both string arguments are passed as BSTRs. This is the only DNSOPlayEvents method here
        /// that takes string arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.ScriptCommand([In] [MarshalAs(UnmanagedType.BStr)] string bstrType, [In] [MarshalAs(UnmanagedType.BStr)] string bstrParam);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.EndOfStream([In] int Result);

        /// <summary>
        /// A single bool is passed in. Its meaning is defined by the COM object, not by this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.Buffering([In] bool Start);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.Disconnect([In] int Result);

        /// <summary>
        /// Passes the previous and the new state as a pair of ints. Their values are not
        /// interpreted here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.StateChange([In] int OldState, [In] int NewState);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.MarkerHit([In] int MarkerNum);

        /// <summary>
        /// This is the last DNSOPlayEvents method in the class. Like the others, it takes its
        /// argument by value and is declared with PreserveSig.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        extern void DNSOPlayEvents.AutoStartFailure([In] int Result);
    }
}
