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
        /// Each DispId must match the dispatch id in the type library, or late-bound calls reach
        /// the wrong member or fail.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2001)]
        public virtual extern void Play();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2003)]
        public virtual extern void Stop();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2002)]
        public virtual extern void Pause();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2004)]
        public virtual extern double GetMarkerTime([In] int MarkerNum);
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
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2007)]
        public virtual extern bool GetCodecInstalled([In] int CodecNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecDescription([In] int CodecNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2009)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCodecURL([In] int CodecNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2011)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMoreInfoURL([In] MPMoreInfoType MoreInfoType);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2016)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaInfoString([In] MPMediaInfoType MediaInfoType);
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
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2023)]
        public virtual extern void Next();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2022)]
        public virtual extern void Previous();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2015)]
        public virtual extern void StreamSelect([In] int StreamNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2024)]
        public virtual extern void FastForward();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2025)]
        public virtual extern void FastReverse();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2019)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetStreamName([In] int StreamNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2020)]
        public virtual extern int GetStreamGroup([In] int StreamNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2021)]
        public virtual extern bool GetStreamSelected([In] int StreamNum);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2028)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaParameter([In] int EntryNum, [In, MarshalAs(UnmanagedType.BStr)] string bstrParameterName);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2029)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMediaParameterName([In] int EntryNum, [In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2031)]
        public virtual extern int GetCurrentEntry();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(2032)]
        public virtual extern void SetCurrentEntry([In] int EntryNumber);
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
        amvUninitialized = 0,
        amvLoading = 1,
        amvInteractive = 3,
        amvComplete = 4,
    }
}
