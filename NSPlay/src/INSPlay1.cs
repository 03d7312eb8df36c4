/*
 * Declares a COM interop interface that extends INSPlay with playback control, marker and codec
 * lookups, and opening a file. Each call goes to the underlying COM object under the dispatch id
 * given, and strings cross the boundary as BSTRs.
 */
namespace NSPlay
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ComImport the runtime supplies no method bodies, so the order of members here must
    /// match the native interface layout.
    /// </summary>
    [ComImport()]
    [TypeLibType(((short)(4176)))]
    [Guid("265EC141-AE62-11D1-8500-00A0C91F9CA0")]
    public interface INSPlay1 : INSPlay
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2001)))]
        void Play();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2002)))]
        void Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2003)))]
        void Stop();

        /// <summary>
        /// The same marker number passed here and to GetMarkerName gives that marker's time and
        /// name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2004)))]
        double GetMarkerTime([In()] int MarkerNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2005)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetMarkerName([In()] int MarkerNum);

        /// <summary>
        /// Its dispatch id is negative, outside the 2001–2010 sequence that the other members use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(-552)))]
        void AboutBox();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2006)))]
        void Cancel();

        /// <summary>
        /// Uses the same codec number as GetCodecDescription and GetCodecURL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2007)))]
        bool GetCodecInstalled([In()] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2008)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecDescription([In()] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2009)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecURL([In()] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(((int)(2010)))]
        void Open([In()] [MarshalAs(UnmanagedType.BStr)] string bstrFileName);
    }
}
