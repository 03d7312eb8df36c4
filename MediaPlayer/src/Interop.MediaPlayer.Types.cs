using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace MediaPlayer
{
    // The types the other files of this part name but do not declare, worked out from their callers
    // (the coclasses here, the event providers and sink helpers, and the AxMediaPlayer wrapper). An IID is
    // given only where these sources carry it; an interface whose IID they do not carry has no
    // [ComImport]/[Guid], and a member nothing names is left out.

    /// <summary>
    /// Coclass interfaces: each carries the IID of its class's first (default) interface where these
    /// sources give it (not for IRadioPlayer and IRadioBand, so the radio ones are plain interfaces).
    /// </summary>
    [ComImport]
    [Guid("20D4F5E0-5475-11D2-9774-0000F80855E6")]
    [CoClass(typeof(MediaPlayerClass))]
    public interface MediaPlayer : IMediaPlayer2, _MediaPlayerEvents_Event
    {
    }

    [ComImport]
    [Guid("39A2C2A8-4778-11D2-9BDB-204C4F4F5020")]
    [CoClass(typeof(DirectContainerClass))]
    public interface DirectContainer : IDirectContainer, _IDirectContainerEvents_Event
    {
    }

    [ComImport]
    [Guid("39A2C2A5-4778-11D2-9BDB-204C4F4F5020")]
    [CoClass(typeof(DirectControlClass))]
    public interface DirectControl : IDirectControl, _IDirectControlEvents_Event
    {
    }

    public interface RadioServer : IRadioPlayer, _IRadioPlayerEvents_Event
    {
    }

    public interface RadioBand : IRadioBand
    {
    }

    public interface RadioPlayer : IRadioPlayer, _IRadioPlayerEvents_Event
    {
    }

    /// <summary>
    /// The player's event interface, as AxMediaPlayer's AxMediaPlayerEventMulticaster implements it. DispIds
    /// are those of the same-named events in NSPlay.DNSPlayEvents (whose signatures these share)
    /// or, for the rest, AMovie.DActiveMovieEvents2; DVDNotify appears in neither and has none.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _MediaPlayerEvents
    {
        void DVDNotify([In] int EventCode, [In] int EventParam1, [In] int EventParam2);
        [DispId(3002)]
        void EndOfStream([In] int Result);
        [DispId(-602)]
        void KeyDown([In] short KeyCode, [In] short ShiftState);
        [DispId(-604)]
        void KeyUp([In] short KeyCode, [In] short ShiftState);
        [DispId(-603)]
        void KeyPress([In] short CharacterCode);
        [DispId(-606)]
        void MouseMove([In] short Button, [In] short ShiftState, [In] int x, [In] int y);
        [DispId(-605)]
        void MouseDown([In] short Button, [In] short ShiftState, [In] int x, [In] int y);
        [DispId(-607)]
        void MouseUp([In] short Button, [In] short ShiftState, [In] int x, [In] int y);
        [DispId(-600)]
        void Click([In] short Button, [In] short ShiftState, [In] int x, [In] int y);
        [DispId(-601)]
        void DblClick([In] short Button, [In] short ShiftState, [In] int x, [In] int y);
        [DispId(3011)]
        void OpenStateChange([In] int OldState, [In] int NewState);
        [DispId(3012)]
        void PlayStateChange([In] int OldState, [In] int NewState);
        [DispId(3001)]
        void ScriptCommand([In, MarshalAs(UnmanagedType.BStr)] string scType, [In, MarshalAs(UnmanagedType.BStr)] string Param);
        [DispId(3003)]
        void Buffering([In] bool Start);
        [DispId(3010)]
        void Error();
        [DispId(3006)]
        void MarkerHit([In] int MarkerNum);
        [DispId(3009)]
        void Warning([In] int WarningType, [In] int Param, [In, MarshalAs(UnmanagedType.BStr)] string Description);
        [DispId(3008)]
        void NewStream();
        [DispId(3004)]
        void Disconnect([In] int Result);
        [DispId(2)]
        void PositionChange([In] double oldPosition, [In] double newPosition);
        [DispId(51)]
        void DisplayModeChange();
        [DispId(-609)]
        void ReadyStateChange([In] ReadyStateConstants ReadyState);
    }

    /// <summary>
    /// Event interfaces with no methods: their sink helpers implement none. The IIDs are the bytes
    /// their event providers pass to FindConnectionPoint.
    /// </summary>
    [ComImport]
    [Guid("3DA2AA3C-3D96-11D2-9BD2-204C4F4F5020")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IAsyncPProtEvents
    {
    }

    [ComImport]
    [Guid("847B4DF6-4B61-11D2-9BDB-204C4F4F5020")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IRadioViewEvents
    {
    }

    /// <summary>
    /// Named only by the ComSourceInterfaces of DirectContainerClass and DirectControlClass; no
    /// sink or provider here gives their IIDs or methods.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IDirectContainerEvents
    {
    }

    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IDirectControlEvents
    {
    }

    /// <summary>
    /// The managed event side of each source interface. Only StateChange has a provider that
    /// implements it; the others declare no events, as nothing here subscribes through them.
    /// </summary>
    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(_IRadioPlayerEvents), typeof(_IRadioPlayerEvents_EventProvider))]
    public interface _IRadioPlayerEvents_Event
    {
        event _IRadioPlayerEvents_StateChangeEventHandler StateChange;
    }

    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(_IAsyncPProtEvents), typeof(_IAsyncPProtEvents_EventProvider))]
    public interface _IAsyncPProtEvents_Event
    {
    }

    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComEventInterface(typeof(_IRadioViewEvents), typeof(_IRadioViewEvents_EventProvider))]
    public interface _IRadioViewEvents_Event
    {
    }

    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _MediaPlayerEvents_Event
    {
    }

    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IDirectContainerEvents_Event
    {
    }

    [ComVisible(false)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _IDirectControlEvents_Event
    {
    }

    /// <summary>
    /// The radio player surface that RadioServerClass and RadioPlayerClass share, in their order.
    /// </summary>
    [TypeLibType(4160)]
    public interface IRadioPlayer
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(17)]
        void BindRadioMemory();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(18)]
        void ReleaseRadio();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        int RegisterEvent([In, MarshalAs(UnmanagedType.BStr)] string bszEvent);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        int RegisterWindow([In] int __MIDL_0012, [In] uint dwMessage, [In] uint dwCodeSet);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetSection();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        void Unregister([In] int lRegister);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(20)]
        int GetInstanceCount();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(7)]
        void Play();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(8)]
        void Stop();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(11)]
        void GetStatus([Out] out int plVolume, [Out] out int pfMute, [Out] out int pfPlay, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0013, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0014, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0015, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0016, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0017, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0018, [MarshalAs(UnmanagedType.BStr)] [Out] out string __MIDL_0019);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(19)]
        void GetState([Out] out int plOpenState, [Out] out int pfBuffering, [Out] out int plBufferingPercent, [Out] out int plQuality);
    }

    /// <summary>
    /// The members RadioPlayerClass adds beyond IRadioPlayer; they carry no DispIds, so this is a
    /// vtable-only interface.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IRadioServer
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IRadioPlayer BindToRadio([In, MarshalAs(UnmanagedType.BStr)] string wszRadio);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsRadioExists([In, MarshalAs(UnmanagedType.BStr)] string wszRadio);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LaunchStandardUrl([In, MarshalAs(UnmanagedType.BStr)] string bszUrl, [In, MarshalAs(UnmanagedType.IUnknown)] object pBrowser);
    }

    /// <summary>
    /// RadioServerClass lists it but declares no member of its own for it.
    /// </summary>
    public interface IRadioServerControl
    {
    }

    /// <summary>
    /// The listener callbacks of RadioServerClass; no DispIds, so reached through the vtable.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IMediaPlayerListener
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PlayStateChanged([In] int lNewState);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Buffering([In] bool fStart);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BufferPercent([In] int lBufferPercent);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OpenStateChanged([In] int lOpenState);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MediaInfoChanged([In, MarshalAs(UnmanagedType.BStr)] string bstrShowTitle, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipTitle, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipAuthor, [In, MarshalAs(UnmanagedType.BStr)] string bstrClipCopyright, [In, MarshalAs(UnmanagedType.BStr)] string bstrStationURL);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void QualityChanged([In] int lQuality);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Error([In, MarshalAs(UnmanagedType.BStr)] string bstrError);
    }

    [TypeLibType(4160)]
    public interface IRadioBand
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610743808)]
        void Create(ref int phwnd, int hwndParent);
    }

    /// <summary>
    /// The type of IMediaPlayer2.DVD; AxMediaPlayer only passes it on, so no member is declared.
    /// </summary>
    public interface IMediaPlayerDvd
    {
    }

    /// <summary>
    /// The play states the Windows Media Player stand-in names, numbered as AMovie.StateConstants
    /// numbers the same states (amvStopped, amvPaused, amvRunning).
    /// </summary>
    public enum MPPlayStateConstants
    {
        mpStopped = 0,
        mpPaused = 1,
        mpPlaying = 2,
    }

    /// <summary>
    /// Enum types of IMediaPlayer members. No caller names a value and these sources give none,
    /// so they declare no members; the control's numbers pass through unchanged as the enum type.
    /// </summary>

    public enum MPDisplaySizeConstants
    {
    }

    public enum MPReadyStateConstants
    {
    }

    public enum MPDisplayModeConstants
    {
    }

    public enum MPMoreInfoType
    {
    }

    public enum MPMediaInfoType
    {
    }

    public enum MPShowDialogConstants
    {
    }
}
