/*
 * Declares managed wrappers for three COM classes and one event interface, so .NET code can create
 * and drive a radio player through COM. No member has a managed body: each extern member is routed
 * by the runtime to the COM object behind it. RadioServerClass and RadioPlayerClass share one
 * control surface with matching DispIds and raise StateChange through _IRadioPlayerEvents.
 * RadioBandClass implements that interface directly, so it can be handed to a source as a
 * listener. Callers subscribe to StateChange with the delegate declared at the end.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MediaPlayer
{
    /// <summary>
    /// Because the class is ComImport with FCanCreate, `new RadioServerClass()` asks COM to create
    /// the object registered under this Guid. The ComSourceInterfaces string is a null-separated
    /// list ending in a double null, and it names _IRadioPlayerEvents as the outgoing interface.
    /// </summary>
    [ComImport]
    [Guid("8E71888A-423F-11D2-876E-00A0C9082467")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("MediaPlayer._IRadioPlayerEvents\0\0")]
    public class RadioServerClass : IRadioPlayer, RadioServer, _IRadioPlayerEvents_Event, IRadioServerControl, IMediaPlayerListener
    {
        /// <summary>
        /// Adding or removing a handler makes the runtime connect to or disconnect from the COM
        /// object's connection point for _IRadioPlayerEvents; no managed field stores the handlers.
        /// </summary>
        public virtual extern event _IRadioPlayerEvents_StateChangeEventHandler StateChange;
        /// <summary>
        /// The DispIds on these members are the ids used when the object is called late-bound
        /// through IDispatch, so they must match the COM type library and not the declaration
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(17)]
        public virtual extern void BindRadioMemory();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(18)]
        public virtual extern void ReleaseRadio();
        /// <summary>
        /// RegisterEvent and RegisterWindow each return an int, and Unregister takes an int; the
        /// declarations state no tie between them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(5)]
        public virtual extern int RegisterEvent([In, MarshalAs(UnmanagedType.BStr)] string bszEvent);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4)]
        public virtual extern int RegisterWindow([In] int __MIDL_0012, [In] uint dwMessage, [In] uint dwCodeSet);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSection();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(6)]
        public virtual extern void Unregister([In] int lRegister);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(20)]
        public virtual extern int GetInstanceCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(7)]
        public virtual extern void Play();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(8)]
        public virtual extern void Stop();
        /// <summary>
        /// Returns volume plus mute and play flags as plain ints rather than bools, and seven BSTR
        /// strings that the marshaler turns into managed strings and frees on the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(11)]
        public virtual extern void GetStatus([Out] out int plVolume, [Out] out int pfMute, [Out] out int pfPlay, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0013, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0014, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0015, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0016, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0017, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0018, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0019);
        /// <summary>
        /// Reports four separate ints through out parameters: open state, buffering flag, buffering
        /// percent and quality.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(19)]
        public virtual extern void GetState([Out] out int plOpenState, [Out] out int pfBuffering, [Out] out int plBufferingPercent, [Out] out int plQuality);
        /// <summary>
        /// These callbacks carry no DispId here, unlike the control members above; they take
        /// notifications in, one value per call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void PlayStateChanged([In] int lNewState);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Buffering([In] bool fStart);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void BufferPercent([In] int lBufferPercent);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void OpenStateChanged([In] int lOpenState);
        /// <summary>
        /// All five text arguments are passed in as BSTRs built by the marshaler from the managed
        /// strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void MediaInfoChanged([In, MarshalAs(UnmanagedType.BStr)] string bstrShowTitle, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipTitle, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipAuthor, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipCopyright, [In, MarshalAs(UnmanagedType.BStr)] string bstrStationURL);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void QualityChanged([In] int lQuality);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void Error([In, MarshalAs(UnmanagedType.BStr)] string bstrError);
    }

    /// <summary>
    /// Implements _IRadioPlayerEvents itself instead of exposing an event, so an instance can act
    /// as a sink that receives StateChange calls.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("8E718888-423F-11D2-876E-00A0C9082467")]
    public class RadioBandClass : IRadioBand, RadioBand, _IRadioPlayerEvents
    {
        /// <summary>
        /// Window handles are passed as 32-bit ints; phwnd is by ref so the COM side can write a
        /// handle back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610743808)]
        public virtual extern void Create(ref int phwnd, int hwndParent);
        /// <summary>
        /// Same signature as _IRadioPlayerEvents.StateChange; a source calling that interface with
        /// DispId 12 lands here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void StateChange([In, MarshalAs(UnmanagedType.BStr)] string bszUrl, [In] bool fPlay, [In] int lVolume, [In] bool fMute);
    }

    /// <summary>
    /// Exposes the same control members and DispIds as RadioServerClass, so code written against
    /// IRadioPlayer works with either class, and adds the IRadioServer lookup and launch members.
    /// </summary>
    [ComImport]
    [Guid("9C2263B0-3E3C-11D2-9BD3-204C4F4F5020")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("MediaPlayer._IRadioPlayerEvents\0\0")]
    public class RadioPlayerClass : IRadioPlayer, RadioPlayer, _IRadioPlayerEvents_Event, IRadioServer
    {
        /// <summary>
        /// As on RadioServerClass, subscribing hooks the connection point named by
        /// ComSourceInterfaces.
        /// </summary>
        public virtual extern event _IRadioPlayerEvents_StateChangeEventHandler StateChange;
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(17)]
        public virtual extern void BindRadioMemory();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(18)]
        public virtual extern void ReleaseRadio();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(5)]
        public virtual extern int RegisterEvent([In, MarshalAs(UnmanagedType.BStr)] string bszEvent);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(4)]
        public virtual extern int RegisterWindow([In] int __MIDL_0012, [In] uint dwMessage, [In] uint dwCodeSet);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetSection();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(6)]
        public virtual extern void Unregister([In] int lRegister);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(20)]
        public virtual extern int GetInstanceCount();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(7)]
        public virtual extern void Play();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(8)]
        public virtual extern void Stop();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(11)]
        public virtual extern void GetStatus([Out] out int plVolume, [Out] out int pfMute, [Out] out int pfPlay, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0013, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0014, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0015, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0016, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0017, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0018, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0019);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(19)]
        public virtual extern void GetState([Out] out int plOpenState, [Out] out int pfBuffering, [Out] out int plBufferingPercent, [Out] out int plQuality);
        /// <summary>
        /// The returned interface pointer is wrapped by the runtime in a managed wrapper typed as
        /// IRadioPlayer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern IRadioPlayer BindToRadio([In, MarshalAs(UnmanagedType.BStr)] string wszRadio);
        /// <summary>
        /// Declared void, so no existence result comes back through a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void IsRadioExists([In, MarshalAs(UnmanagedType.BStr)] string wszRadio);
        /// <summary>
        /// pBrowser is marshaled as a raw IUnknown pointer, so any COM-visible object can be
        /// passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public virtual extern void LaunchStandardUrl([In, MarshalAs(UnmanagedType.BStr)] string bszUrl, [In, MarshalAs(UnmanagedType.IUnknown)] object pBrowser);
    }

    /// <summary>
    /// Dispatch-only interface: calls go through IDispatch::Invoke with the DispId, which is why
    /// StateChange carries an explicit one.
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("9C2263B1-3E3C-11D2-9BD3-204C4F4F5020")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IRadioPlayerEvents
    {
        /// <summary>
        /// bool arguments on this COM interface use the runtime's default COM bool marshaling,
        /// while the URL crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(12)]
        void StateChange([In, MarshalAs(UnmanagedType.BStr)] string bszUrl, [In] bool fPlay, [In] int lVolume, [In] bool fMute);
    }

    /// <summary>
    /// ComVisible(false) keeps this delegate out of what COM sees; it is only the managed handler
    /// type for the StateChange events.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IRadioPlayerEvents_StateChangeEventHandler([In, MarshalAs(UnmanagedType.BStr)] string bszUrl, [In] bool fPlay, [In] int lVolume, [In] bool fMute);

}
