#pragma warning disable CS1591

namespace NSPlay
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The short holds type library flags as a bit set. No InterfaceTypeAttribute is present, so
    /// the interface counts as dual, and the CLR calls members through the vtable in exactly the
    /// order declared here. Moving, adding or removing any member shifts every later slot onto the
    /// wrong native function. Casting a COM object to this interface makes the runtime query it for
    /// the GUID below, and an object without that interface makes the cast throw
    /// InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4176)))]
    [System.Runtime.InteropServices.GuidAttribute("2179C5D1-EBFF-11CF-B6FD-00AA00B4E220")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface INSOPlay
    {
        /// <summary>
        /// Each property repeats its DispId on the property and on every accessor, and late-bound
        /// callers look members up by these numbers, so they must match the COM object's own IDs.
        /// The numbers do not follow declaration order: 1047 and 1036 come straight after 1012.
        /// Sorting members by DispId would therefore reorder vtable slots and break early-bound
        /// calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1001)]
        int ImageSourceWidth
        {
            // InternalCall means there is no managed body: the runtime routes this getter to the
            // COM get accessor. PreserveSig is not applied, so a failing HRESULT is raised as an
            // exception instead of being returned, and the getter's managed return value is the
            // COM method's out-retval argument.
            [System.Runtime.InteropServices.DispIdAttribute(1001)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        int ImageSourceHeight
        {
            [System.Runtime.InteropServices.DispIdAttribute(1002)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Doubles cross the boundary unchanged. The declaration fixes no unit and no range for
        /// this value, so both come only from the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1003)]
        double Duration
        {
            [System.Runtime.InteropServices.DispIdAttribute(1003)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1004)]
        string Author
        {
            // Strings marshal as BSTR: the runtime copies the returned BSTR into a new managed
            // string and frees the native one, so the caller holds no native memory afterwards. A
            // null BSTR arrives as null, so callers should allow for null as well as an empty
            // string on every string getter here.
            [System.Runtime.InteropServices.DispIdAttribute(1004)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1005)]
        string Copyright
        {
            [System.Runtime.InteropServices.DispIdAttribute(1005)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1006)]
        string Description
        {
            [System.Runtime.InteropServices.DispIdAttribute(1006)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1007)]
        string Rating
        {
            [System.Runtime.InteropServices.DispIdAttribute(1007)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1008)]
        string Title
        {
            [System.Runtime.InteropServices.DispIdAttribute(1008)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only like the other metadata strings above it, so it has no setter and assigning to
        /// it does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1009)]
        string SourceLink
        {
            [System.Runtime.InteropServices.DispIdAttribute(1009)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The marker count comes straight from the COM object. GetMarkerTime and GetMarkerName
        /// take a marker number, and this declaration does not check that number against this
        /// count.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1010)]
        int MarkerCount
        {
            [System.Runtime.InteropServices.DispIdAttribute(1010)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// By default in COM interop a bool marshals as VARIANT_BOOL, where true is -1 and false is
        /// 0. Any nonzero value comes back as true, so managed code only ever sees plain true or
        /// false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1011)]
        bool CanScan
        {
            [System.Runtime.InteropServices.DispIdAttribute(1011)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1012)]
        bool CanSeek
        {
            [System.Runtime.InteropServices.DispIdAttribute(1012)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// DispId 1047 is the highest DispId of any property, yet this property sits in the middle
        /// of the slot list. Its position must not move to follow the number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1047)]
        bool CanSeekToMarkers
        {
            [System.Runtime.InteropServices.DispIdAttribute(1047)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1036)]
        System.DateTime CreationDate
        {
            // The marshaler converts the COM DATE value, a floating-point day count, into
            // System.DateTime. A zero DATE therefore comes back as the OLE Automation epoch, not
            // as DateTime.MinValue.
            [System.Runtime.InteropServices.DispIdAttribute(1036)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1037)]
        int Bandwidth
        {
            [System.Runtime.InteropServices.DispIdAttribute(1037)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1038)]
        string ErrorCorrection
        {
            [System.Runtime.InteropServices.DispIdAttribute(1038)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The read-write bool options from here on each have a getter and a setter sharing one
        /// DispId. Late-bound callers tell the two apart by whether they get or put the property,
        /// not by separate numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1017)]
        bool AutoStart
        {
            [System.Runtime.InteropServices.DispIdAttribute(1017)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The In attribute makes the value an input-only argument passed to the COM object. If
            // the object rejects the value with a failing HRESULT, the assignment throws;
            // otherwise it returns with nothing to report whether the value took effect.
            [System.Runtime.InteropServices.DispIdAttribute(1017)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1018)]
        bool AutoRewind
        {
            [System.Runtime.InteropServices.DispIdAttribute(1018)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1018)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1019)]
        bool AllowChangeControlType
        {
            [System.Runtime.InteropServices.DispIdAttribute(1019)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1019)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1020)]
        bool InvokeURLs
        {
            [System.Runtime.InteropServices.DispIdAttribute(1020)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1020)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1021)]
        bool EnableContextMenu
        {
            [System.Runtime.InteropServices.DispIdAttribute(1021)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1021)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1022)]
        bool TransparentAtStart
        {
            [System.Runtime.InteropServices.DispIdAttribute(1022)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1022)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1023)]
        bool TransparentOnStop
        {
            // Only this property and AnimationOnStop carry TypeLibFuncAttribute, which holds a
            // function-flags bit set on each accessor. Their DispIds and vtable slots otherwise
            // work like the other properties. The DispIds skip from 1023 to 1025, and no member
            // here uses 1024.
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(1023)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(1023)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1025)]
        bool ClickToPlay
        {
            [System.Runtime.InteropServices.DispIdAttribute(1025)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1025)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// FileName is the only read-write string here. The getter copies the returned BSTR and the
        /// marshaler frees it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1026)]
        string FileName
        {
            [System.Runtime.InteropServices.DispIdAttribute(1026)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The setter marshals the managed string into a BSTR for the duration of the call and
            // frees it afterwards. Passing null sends a null BSTR rather than an empty one.
            [System.Runtime.InteropServices.DispIdAttribute(1026)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// The setter passes this writable double straight to the COM object, and the interface
        /// places no bound on it. Range checks, if any, happen inside the object and surface here
        /// only as an exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1027)]
        double CurrentPosition
        {
            [System.Runtime.InteropServices.DispIdAttribute(1027)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1027)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1028)]
        double Rate
        {
            [System.Runtime.InteropServices.DispIdAttribute(1028)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1028)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// An int the caller can both read and assign, with the same rules as CurrentPosition: no
        /// bound is declared here, and a failing HRESULT from the setter throws.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1029)]
        int CurrentMarker
        {
            [System.Runtime.InteropServices.DispIdAttribute(1029)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1029)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// PlayCount is a writable int with no range declared. What zero or a negative value means
        /// is decided by the COM object, not by this declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1030)]
        int PlayCount
        {
            [System.Runtime.InteropServices.DispIdAttribute(1030)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1030)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// A read-only int with no enum attached. Nothing in this interface maps the numbers to
        /// names, so callers must compare against the values the COM object defines.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1031)]
        int CurrentState
        {
            [System.Runtime.InteropServices.DispIdAttribute(1031)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// DisplaySize and ControlType are plain ints rather than enums, so the compiler accepts
        /// any value; only the COM object decides which values are valid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1032)]
        int DisplaySize
        {
            [System.Runtime.InteropServices.DispIdAttribute(1032)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1032)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Returned as a 32-bit int. This declaration performs no conversion to a handle type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1033)]
        int MainWindow
        {
            [System.Runtime.InteropServices.DispIdAttribute(1033)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1034)]
        int ControlType
        {
            [System.Runtime.InteropServices.DispIdAttribute(1034)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1034)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// AllowScan (1035) is followed by the four Send switches, whose DispIds 1013–1016 are
        /// lower. The slot order and the DispId order differ again here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1035)]
        bool AllowScan
        {
            [System.Runtime.InteropServices.DispIdAttribute(1035)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1035)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// These bool switches marshal as VARIANT_BOOL in both directions, like the other bool
        /// members. Assigning false passes 0 and true passes -1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1013)]
        bool SendKeyboardEvents
        {
            [System.Runtime.InteropServices.DispIdAttribute(1013)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1013)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1014)]
        bool SendMouseClickEvents
        {
            [System.Runtime.InteropServices.DispIdAttribute(1014)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1014)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1015)]
        bool SendMouseMoveEvents
        {
            [System.Runtime.InteropServices.DispIdAttribute(1015)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1015)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1016)]
        bool SendStateChangeEvents
        {
            [System.Runtime.InteropServices.DispIdAttribute(1016)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1016)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only int counters: they have no setter, so assigning them does not compile. Each
        /// read is a fresh call across the COM boundary, and nothing here caches the value, so two
        /// reads in a row can return different numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1039)]
        int ReceivedPackets
        {
            [System.Runtime.InteropServices.DispIdAttribute(1039)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1040)]
        int RecoveredPackets
        {
            [System.Runtime.InteropServices.DispIdAttribute(1040)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1041)]
        int LostPackets
        {
            [System.Runtime.InteropServices.DispIdAttribute(1041)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1042)]
        int ReceptionQuality
        {
            [System.Runtime.InteropServices.DispIdAttribute(1042)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// BufferingCount is another read-only counter, read fresh from the COM object on every
        /// access like the packet counters above.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1043)]
        int BufferingCount
        {
            [System.Runtime.InteropServices.DispIdAttribute(1043)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// CursorType is a writable int with no enum, so the set of accepted values is defined only
        /// by the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1044)]
        int CursorType
        {
            [System.Runtime.InteropServices.DispIdAttribute(1044)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1044)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1045)]
        bool AnimationAtStart
        {
            [System.Runtime.InteropServices.DispIdAttribute(1045)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1045)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1046)]
        bool AnimationOnStop
        {
            // Carries the same function-flags attribute as TransparentOnStop on both accessors. It
            // is the last property, so its slots are followed directly by the methods.
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(1046)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
            [System.Runtime.InteropServices.DispIdAttribute(1046)]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Methods use DispIds from 2001 up, apart from the 1001–1047 range the properties use.
        /// Void means the runtime consumes the COM method's HRESULT: it throws on failure and
        /// returns normally otherwise.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2001)]
        [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void Play();
        
        /// <summary>
        /// Has the same void shape as Play. It takes no arguments, so the only failure path is an
        /// exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2002)]
        [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void Pause();
        
        /// <summary>
        /// Is the third parameterless void method. Its DispId 2003 and its vtable slot both
        /// directly follow Pause.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2003)]
        [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void Stop();
        
        /// <summary>
        /// MarkerNum is marshaled as an input-only int, and the COM method's out-retval double
        /// becomes the return value. No bound is declared for the number, so any check happens
        /// inside the COM object, and a failing HRESULT throws instead of returning a sentinel
        /// time.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2004)]
        [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        double GetMarkerTime([System.Runtime.InteropServices.In()] int MarkerNum);
        
        /// <summary>
        /// Takes a marker number the same way as GetMarkerTime, but returns a BSTR that the
        /// marshaler copies into a managed string and then frees. The attributes may appear in any
        /// order, since attribute order on a declaration has no effect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2005)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        string GetMarkerName([System.Runtime.InteropServices.In()] int MarkerNum);
    }
}
