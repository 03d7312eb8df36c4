/*
 * Declares the managed view of a COM automation control's interface, so .NET code can start, pause
 * and stop playback and read or change its media, display and control settings on an existing COM
 * object. Because the interface is marked ComImport with a fixed Guid, casting a runtime callable
 * wrapper to it makes the runtime ask the COM object for that interface. Early-bound calls then go
 * through the object's vtable in the order the members are declared here, while the DispId values
 * identify the same members to late-bound IDispatch callers. Strings cross as BSTRs, object-valued
 * properties cross as interface pointers, and failed HRESULTs surface as exceptions because no
 * member uses PreserveSig.
 */
namespace AMovie {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    

    /// <summary>
    /// The runtime never creates an instance of this interface itself: an instance comes from a COM
    /// object, and the cast performs QueryInterface with the Guid below, throwing
    /// InvalidCastException if the object does not support it. With no InterfaceType attribute the
    /// interface is treated as dual, so the members below occupy the vtable slots after
    /// IDispatch's, in exactly the order they are written.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)4176))]
    [System.Runtime.InteropServices.GuidAttribute("05589FA2-C356-11CE-BF01-00AA0055595A")]
    public interface IActiveMovie {
        /// <summary>
        /// Negative DispIds are the range reserved for standard automation members, so late-bound
        /// hosts find this method by that id. It is declared first, so it owns the first slot after
        /// IDispatch, and inserting anything above it shifts every later member onto the wrong
        /// native function.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        /// <summary>
        /// InternalCall with no body means the runtime supplies the stub that forwards the call
        /// into the COM object. The void return hides the native HRESULT: a failure code is thrown
        /// as an exception instead of being returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        void Run();
        
        /// <summary>
        /// The three playback methods carry large sequential DispIds that sit apart from the small
        /// numbered property ids. Both sets must match what the COM object publishes, so copy them
        /// as they stand instead of renumbering them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        void Pause();
        
        /// <summary>
        /// Declared after Pause, so its slot follows Pause's. Every property accessor sits after
        /// these methods, so a new method added here rather than at the end of the interface moves
        /// every accessor's slot.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        void Stop();

        /// <summary>
        /// Only a getter is declared, so assigning this from C# does not compile. The int maps to a
        /// native 4-byte signed value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int ImageSourceWidth {
            // The DispId is repeated on the accessor as well as on the property, so keep the two
            // in step when editing either one.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            get;
        }
        
        /// <summary>
        /// Each read is a separate call across the COM boundary. Code that needs both dimensions
        /// should read them once and keep the pair rather than querying repeatedly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        int ImageSourceHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            get;
        }
        
        /// <summary>
        /// Read-only string metadata, returned as a BSTR that the marshaler turns into a managed
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        string Author {
            // MarshalAs BStr makes the marshaler copy the returned BSTR into a new managed string
            // and then free the native BSTR, so the caller owns no native memory. A null BSTR
            // comes back as a null string, so callers should check for null before using the
            // value.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            get;
        }
        
        /// <summary>
        /// Only a getter is declared, so this metadata can be read but not written through this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        string Title {
            // Each read allocates a fresh managed string, so cache the value if it is used in a
            // loop.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            get;
        }
        
        /// <summary>
        /// Properties are declared in ascending DispId order, but the vtable slot comes from the
        /// declaration position, not the id. Moving this block changes which native function is
        /// called even though its DispId stays the same.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        string Copyright {
            // Declared with the same BSTR return marshaling as the other text properties, so it
            // has the same null and ownership behavior.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(8)]
            get;
        }
        
        /// <summary>
        /// A read-only text value. Because the property's DispId is also listed on the accessor,
        /// late-bound callers reach the same getter by id 9.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        string Description {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(9)]
            get;
        }
        
        /// <summary>
        /// Exposed as a string rather than a number, so compare it as text. No conversion happens
        /// in the interop layer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        string Rating {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            get;
        }
        
        /// <summary>
        /// The only string property with a setter. Its getter is declared before its setter, so the
        /// get slot precedes the set slot, and swapping the two accessors would send reads and
        /// writes to each other's native functions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        string FileName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            get;
            // For the setter, the marshaler allocates a temporary BSTR copy of the managed string
            // for the call and frees it afterward. InAttribute states that nothing is copied back
            // to the caller.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            set;
        }
        
        /// <summary>
        /// Double maps to a native 8-byte floating-point value passed unchanged. With no setter, it
        /// is read-only here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        double Duration {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(12)]
            get;
        }
        
        /// <summary>
        /// Readable and writable. A write is a COM call, and the COM object decides whether the
        /// value is accepted: a failing HRESULT becomes an exception at the assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        double CurrentPosition {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(13)]
            get;
            // By-value parameters are already marshaled inward only, so InAttribute on this double
            // does not change behavior. It mirrors the other setters.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(13)]
            set;
        }
        
        /// <summary>
        /// A signed 4-byte count. The interface declares no lower bound, so any check on negative
        /// values happens inside the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        int PlayCount {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(14)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(14)]
            set;
        }
        
        /// <summary>
        /// Start and end are set through separate calls, so the COM object sees an intermediate
        /// selection between the two assignments. Setting them in an order that keeps the start no
        /// later than the end avoids passing through an inverted range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        double SelectionStart {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            set;
        }
        
        /// <summary>
        /// Its own get and set slots follow SelectionStart's pair, so the two properties must keep
        /// this relative order in the declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        double SelectionEnd {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            set;
        }
        
        /// <summary>
        /// The enum crosses as its underlying integer. A value the COM object returns that has no
        /// named member still arrives as a cast number, so a switch on it should keep a default
        /// branch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        StateConstants CurrentState {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(17)]
            get;
        }
        
        /// <summary>
        /// Passed as a native double in both directions. Any limits on the value are applied by the
        /// COM object, not by this declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        double Rate {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            set;
        }
        
        /// <summary>
        /// The interface declares no range. An out-of-range value reaches the COM object unchanged,
        /// and any failing HRESULT it returns is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        int Volume {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(19)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(19)]
            set;
        }
        
        /// <summary>
        /// Like Volume, it is a plain signed int with no range enforced by interop, so the COM
        /// object defines what values are valid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        int Balance {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            set;
        }
        
        /// <summary>
        /// In a COM interface, bool defaults to VARIANT_BOOL marshaling, so true and false are
        /// translated to and from that native representation on each call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        bool EnableContextMenu {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(21)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(21)]
            set;
        }
        
        /// <summary>
        /// A bool flag with both accessors. Each read or write is a separate call, so toggling it
        /// means a get followed by a set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        bool ShowDisplay {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(22)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(22)]
            set;
        }
        
        /// <summary>
        /// Its get and set slots sit directly after ShowDisplay's, and the visibility flags that
        /// follow keep the same accessor pattern.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        bool ShowControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            set;
        }
        
        /// <summary>
        /// The same VARIANT_BOOL marshaling applies, so no MarshalAs attribute is needed on these
        /// flag accessors.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        bool ShowPositionControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(24)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(24)]
            set;
        }
        
        /// <summary>
        /// A writable flag. A rejected write surfaces as an exception rather than being ignored
        /// silently.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        bool ShowSelectionControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            set;
        }
        
        /// <summary>
        /// A visibility flag with paired accessors, in DispId order after ShowSelectionControls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        bool ShowTracker {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            set;
        }
        
        /// <summary>
        /// The Enable flags begin here, declared separately from the Show flags with the same
        /// get-then-set layout.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        bool EnablePositionControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            set;
        }
        
        /// <summary>
        /// A bool flag crossing as VARIANT_BOOL. The interop layer applies no dependency between
        /// this flag and any other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        bool EnableSelectionControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            set;
        }
        
        /// <summary>
        /// The last of the Enable flags. Its slot position follows EnableSelectionControls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        bool EnableTracker {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(29)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(29)]
            set;
        }
        
        /// <summary>
        /// The Allow flags are ordinary read-write bools. Any effect they have on the matching Show
        /// flags is up to the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        bool AllowHideDisplay {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(30)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(30)]
            set;
        }
        
        /// <summary>
        /// Same pattern as AllowHideDisplay, in the next pair of slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        bool AllowHideControls {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(31)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(31)]
            set;
        }
        
        /// <summary>
        /// The enum crosses as an integer in both directions. A cast number with no named member is
        /// passed through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        DisplayModeConstants DisplayMode {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(32)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(32)]
            set;
        }
        
        /// <summary>
        /// A read-write flag whose accessors follow DisplayMode's in the vtable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        bool AllowChangeDisplayMode {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(33)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(33)]
            set;
        }
        
        /// <summary>
        /// An object-valued property that crosses as a raw IUnknown pointer rather than a typed
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        object FilterGraph {
            // The returned IUnknown is wrapped in a runtime callable wrapper. Casting that wrapper
            // to a specific COM interface performs another QueryInterface on it.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
            [System.Runtime.InteropServices.DispIdAttribute(34)]
            get;
            // The setter passes the given object's IUnknown pointer. A null argument is sent as a
            // null pointer, and what that does is up to the COM object.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(34)]
            set;
        }
        
        /// <summary>
        /// Read-only, and it returns the object through IDispatch rather than IUnknown, which suits
        /// callers that use late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        object FilterGraphDispatch {
            // The IDispatch pointer is wrapped like any other COM reference, so the caller
            // receives a wrapper and not a copy of the object.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispIdAttribute(35)]
            get;
        }
        
        /// <summary>
        /// Passed as an unsigned 32-bit value, unchanged in both directions. Interop applies no
        /// color conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        uint DisplayForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(36)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(36)]
            set;
        }
        
        /// <summary>
        /// Declared like DisplayForeColor, so the same raw 32-bit value rules apply.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        uint DisplayBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(37)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(37)]
            set;
        }
        
        /// <summary>
        /// An enum-typed read-write property, marshaled as an integer with no check that the value
        /// is defined.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        WindowSizeConstants MovieWindowSize {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(38)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(38)]
            set;
        }
        
        /// <summary>
        /// A read-write bool. A failing set raises an exception at the assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        bool FullScreenMode {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(39)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(39)]
            set;
        }
        
        /// <summary>
        /// Both accessors are declared, so the flag can be read back after it is set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        bool AutoStart {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(40)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(40)]
            set;
        }
        
        /// <summary>
        /// A read-write bool in the next slots after AutoStart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        bool AutoRewind {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(41)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(41)]
            set;
        }
        
        /// <summary>
        /// This read-only property uses a negative standard DispId and returns the value as a
        /// signed 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-515)]
        int hWnd {
            // No setter is declared, so the handle can only be read.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(-515)]
            get;
        }
        
        /// <summary>
        /// Another member with a negative standard DispId, typed with an enum that crosses as an
        /// integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-520)]
        AppearanceConstants Appearance {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(-520)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(-520)]
            set;
        }
        
        /// <summary>
        /// It uses a positive DispId while the neighbouring members use negative ones, which shows
        /// that slot order follows declaration position and not DispId value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        BorderStyleConstants BorderStyle {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(42)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(42)]
            set;
        }
        
        /// <summary>
        /// A negative standard DispId on a read-write bool, marshaled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-514)]
        bool Enabled {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(-514)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [System.Runtime.InteropServices.DispIdAttribute(-514)]
            set;
        }
        
        /// <summary>
        /// It is declared last, so its getter holds the final vtable slot. New members appended
        /// after it leave every existing slot where it is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
        int Info {
            // The getter carries its own TypeLibFunc flags and the large DispId, both kept as the
            // COM object's type information gives them.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)64))]
            [System.Runtime.InteropServices.DispIdAttribute(1610743885)]
            get;
        }
    }
}
