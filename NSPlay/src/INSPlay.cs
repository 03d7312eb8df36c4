/*
 * Declares a managed view of a COM object, so .NET code can read and set its properties and call
 * its methods through the runtime's COM wrapper. No managed code runs here: the runtime implements
 * every member and forwards each call to the native object. A failing HRESULT comes back as an
 * exception. With no InterfaceType attribute the interface is dual, so early-bound calls go by
 * slot position in declaration order. Late-bound callers go through IDispatch by the DispId
 * numbers instead. Both the order and the numbers must stay matched to the native type library.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NSPlay
{
    /// <summary>
    /// ComImport with the Guid below makes a cast from a COM object ask the native object for this
    /// interface by that identifier; if the object doesn't support it, the cast throws
    /// InvalidCastException instead of returning a wrapper.
    /// </summary>
    [ComImport]
    [Guid("E7C4BE80-7960-11D0-B727-00AA00B4E220")]
    [TypeLibType((short)4176)]
    public interface INSPlay : INSOPlay
    {
        /// <summary>
        /// Each read-only property takes one slot and each read-write property takes two, getter
        /// first. The first member declared here therefore fixes where every later slot lands.
        /// </summary>
        [DispId(1001)]
        int ImageSourceWidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1001)] get; }

        [DispId(1002)]
        int ImageSourceHeight { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1002)] get; }

        /// <summary>
        /// A double crosses the boundary as a plain 8-byte value, with no conversion either way.
        /// </summary>
        [DispId(1003)]
        double Duration { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1003)] get; }

        /// <summary>
        /// The native getter hands back a BSTR, which the marshaler copies into a new managed
        /// string and then releases. The same holds for every BStr-returning getter below.
        /// </summary>
        [DispId(1004)]
        string Author { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1004)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1005)]
        string Copyright { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1005)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1006)]
        string Description { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1006)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1007)]
        string Rating { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1007)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1008)]
        string Title { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1008)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1009)]
        string SourceLink { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1009)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1010)]
        int MarkerCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1010)] get; }

        /// <summary>
        /// Without a MarshalAs on it, a bool in COM interop defaults to VARIANT_BOOL. Any nonzero
        /// native value reads as true, and true is written back as all bits set.
        /// </summary>
        [DispId(1011)]
        bool CanScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1011)] get; }

        [DispId(1012)]
        bool CanSeek { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1012)] get; }

        /// <summary>
        /// DispIds don't run in numeric order here: 1047 sits between 1012 and 1036. Early binding
        /// follows position, not DispId, so sorting members by number would send calls to the wrong
        /// native functions.
        /// </summary>
        [DispId(1047)]
        bool CanSeekToMarkers { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1047)] get; }

        /// <summary>
        /// DateTime is marshaled as an OLE Automation DATE, a double counting days with the time of
        /// day in the fraction. It converts the way DateTime.FromOADate does.
        /// </summary>
        [DispId(1036)]
        DateTime CreationDate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1036)] get; }

        [DispId(1037)]
        int Bandwidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1037)] get; }

        [DispId(1038)]
        string ErrorCorrection { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1038)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        /// <summary>
        /// This is the first read-write member. Its getter and setter occupy two consecutive slots,
        /// and the [In] on the setter passes the new value by value only.
        /// </summary>
        [DispId(1017)]
        bool AutoStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1017)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1017)] set; }

        [DispId(1018)]
        bool AutoRewind { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1018)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1018)] set; }

        [DispId(1019)]
        bool AllowChangeControlType { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1019)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1019)] set; }

        [DispId(1020)]
        bool InvokeURLs { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1020)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1020)] set; }

        [DispId(1021)]
        bool EnableContextMenu { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1021)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1021)] set; }

        [DispId(1022)]
        bool TransparentAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1022)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1022)] set; }

        [DispId(1023)]
        bool TransparentOnStop { [MethodImpl(MethodImplOptions.InternalCall)] [TypeLibFunc((short)64)] [DispId(1023)] get; [MethodImpl(MethodImplOptions.InternalCall)] [TypeLibFunc((short)64)] [param: In] [DispId(1023)] set; }

        [DispId(1025)]
        bool ClickToPlay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1025)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1025)] set; }

        /// <summary>
        /// On set, the managed string is copied into a BSTR that lives only for the call and is
        /// freed by the marshaler afterward. The native side must make its own copy if it keeps the
        /// value.
        /// </summary>
        [DispId(1026)]
        string FileName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1026)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1026)] set; }

        /// <summary>
        /// Nothing on the managed side checks the value. Any double, including a negative one, is
        /// forwarded as is, and only a failing HRESULT from the native setter turns into an
        /// exception.
        /// </summary>
        [DispId(1027)]
        double CurrentPosition { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1027)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1027)] set; }

        [DispId(1028)]
        double Rate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1028)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1028)] set; }

        [DispId(1029)]
        int CurrentMarker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1029)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1029)] set; }

        [DispId(1030)]
        int PlayCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1030)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1030)] set; }

        /// <summary>
        /// The state is exposed as a raw int with no enum type here, so callers compare numbers
        /// themselves. Any meaning of those numbers lives in the native object.
        /// </summary>
        [DispId(1031)]
        int CurrentState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1031)] get; }

        [DispId(1032)]
        int DisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1032)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1032)] set; }

        [DispId(1033)]
        int MainWindow { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1033)] get; }

        [DispId(1034)]
        int ControlType { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1034)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1034)] set; }

        [DispId(1035)]
        bool AllowScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1035)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1035)] set; }

        [DispId(1013)]
        bool SendKeyboardEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1013)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1013)] set; }

        [DispId(1014)]
        bool SendMouseClickEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1014)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1014)] set; }

        [DispId(1015)]
        bool SendMouseMoveEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1015)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1015)] set; }

        [DispId(1016)]
        bool SendStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1016)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1016)] set; }

        /// <summary>
        /// Each of these counters is a separate call into the native object. Reading several in a
        /// row is not one atomic snapshot, and values may change between reads.
        /// </summary>
        [DispId(1039)]
        int ReceivedPackets { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1039)] get; }

        [DispId(1040)]
        int RecoveredPackets { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1040)] get; }

        [DispId(1041)]
        int LostPackets { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1041)] get; }

        [DispId(1042)]
        int ReceptionQuality { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1042)] get; }

        [DispId(1043)]
        int BufferingCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1043)] get; }

        [DispId(1044)]
        int CursorType { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1044)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1044)] set; }

        [DispId(1045)]
        bool AnimationAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1045)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1045)] set; }

        [DispId(1046)]
        bool AnimationOnStop { [MethodImpl(MethodImplOptions.InternalCall)] [TypeLibFunc((short)64)] [DispId(1046)] get; [MethodImpl(MethodImplOptions.InternalCall)] [TypeLibFunc((short)64)] [param: In] [DispId(1046)] set; }

        /// <summary>
        /// Methods that declare void have no [out, retval] parameter. Their only result is the
        /// HRESULT, which the runtime checks and turns into an exception when it signals failure.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2001)]
        void Play();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2002)]
        void Pause();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2003)]
        void Stop();

        /// <summary>
        /// Since PreserveSig is not set, the declared double is the native [out, retval] parameter.
        /// The native shape is an int input plus a pointer to a double, with the HRESULT returned
        /// separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2004)]
        double GetMarkerTime([In] int MarkerNum);

        /// <summary>
        /// The marker number is passed by value, and the returned BSTR is converted like the string
        /// getters above. Which numbers are accepted is decided by the native object, and a
        /// rejected one surfaces as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2005)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetMarkerName([In] int MarkerNum);

        /// <summary>
        /// After the methods, DispIds jump to 1050. Properties and methods share one slot sequence,
        /// so this interleaved layout has to stay as declared for early-bound calls to land
        /// correctly.
        /// </summary>
        [DispId(1050)]
        string ChannelName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1050)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1051)]
        string ChannelDescription { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1051)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1052)]
        string ChannelURL { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1052)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1053)]
        string ContactAddress { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1053)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1054)]
        string ContactPhone { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1054)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1055)]
        string ContactEmail { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1055)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1056)]
        bool AllowChangeDisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1056)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1056)] set; }

        [DispId(1057)]
        int CodecCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1057)] get; }

        [DispId(1058)]
        bool IsBroadcast { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1058)] get; }

        [DispId(1059)]
        bool IsDurationValid { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1059)] get; }

        [DispId(1060)]
        int SourceProtocol { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1060)] get; }

        [DispId(1061)]
        int OpenState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1061)] get; }

        [DispId(1062)]
        bool SendOpenStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1062)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1062)] set; }

        [DispId(1063)]
        bool SendWarningEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1063)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1063)] set; }

        [DispId(1064)]
        bool SendErrorEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1064)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1064)] set; }

        [DispId(1065)]
        bool HasError { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1065)] get; }

        [DispId(1066)]
        string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1066)] [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(1067)]
        int ErrorCode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1067)] get; }

        /// <summary>
        /// This value is another raw int, read fresh on each access. Two reads close together are
        /// not guaranteed to agree.
        /// </summary>
        [DispId(1068)]
        int PlayState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1068)] get; }

        [DispId(1069)]
        bool SendPlayStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1069)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1069)] set; }

        [DispId(1070)]
        double BufferingTime { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1070)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1070)] set; }

        [DispId(1071)]
        bool UseFixedUDPPort { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1071)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1071)] set; }

        /// <summary>
        /// The port is a plain 32-bit int with no managed range check. Setting 70000, for example,
        /// is passed through unchanged, and any rejection comes from the native setter as an
        /// exception.
        /// </summary>
        [DispId(1072)]
        int FixedUDPPort { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1072)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1072)] set; }

        [DispId(1073)]
        bool UseHTTPProxy { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1073)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1073)] set; }

        [DispId(1081)]
        bool EnableAutoProxy { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1081)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1081)] set; }

        /// <summary>
        /// The setter's MarshalAs(BStr) together with [In] means the native side receives a BSTR it
        /// must not free. The marshaler releases it after the call returns.
        /// </summary>
        [DispId(1074)]
        string HTTPProxyHost { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1074)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1074)] set; }

        [DispId(1075)]
        int HTTPProxyPort { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1075)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1075)] set; }

        [DispId(1076)]
        bool EnableMulticast { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1076)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1076)] set; }

        [DispId(1077)]
        bool EnableUDP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1077)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1077)] set; }

        [DispId(1078)]
        bool EnableTCP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1078)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1078)] set; }

        [DispId(1079)]
        bool EnableHTTP { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1079)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1079)] set; }

        /// <summary>
        /// This property is read-only, so there is no setter slot for it. Assigning to it from C#
        /// fails to compile, not at run time.
        /// </summary>
        [DispId(1080)]
        int BufferingProgress { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1080)] get; }

        [DispId(1082)]
        string BaseURL { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1082)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1082)] set; }

        [DispId(1083)]
        string DefaultFrame { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1083)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1083)] set; }

        /// <summary>
        /// Negative DispIds are reserved in COM for standard members. This number must stay as it
        /// is so late-bound callers invoking the member by its standard id reach it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void AboutBox();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2006)]
        void Cancel();

        /// <summary>
        /// The bool result is the native [out, retval] value as a VARIANT_BOOL, converted to true
        /// for any nonzero value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2007)]
        bool GetCodecInstalled([In] int CodecNum);

        /// <summary>
        /// Like GetCodecInstalled and GetCodecURL, this takes an int index by value. All three rely
        /// on the native object to validate it, and an out-of-range index is reported only through
        /// a failing HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2008)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecDescription([In] int CodecNum);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2009)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCodecURL([In] int CodecNum);

        /// <summary>
        /// This is the last slot of the interface. Inserting members above it shifts its position
        /// and breaks early-bound calls, while appending after it leaves earlier slots in place.
        /// The file name is passed as a BSTR that is freed once the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2010)]
        void Open([MarshalAs(UnmanagedType.BStr), In] string bstrFileName);
    }
}
