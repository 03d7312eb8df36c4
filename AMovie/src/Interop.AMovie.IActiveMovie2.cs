/*
 * Declares managed views of a COM movie-player control's dual interfaces and the enums its
 * properties return, so .NET code can drive the control through a runtime-callable wrapper.
 * Casting a wrapper to IActiveMovie2 or IActiveMovie3 makes the runtime ask the COM object for the
 * interface by the GUID in its Guid attribute. Each member is then forwarded to the COM object, by
 * vtable slot or by the DispId attached to it. Properties typed StateConstants,
 * ReadyStateConstants and WindowSizeConstants hand back the raw integer the control supplies, read
 * as these enums.
 */
namespace AMovie
{
    using System;
    using System.ComponentModel;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// The Guid is the interface ID sent to QueryInterface when a wrapper is cast to this type, so
    /// it must match the control's registered interface exactly. FHidden keeps the interface out of
    /// type-library browsers. FDual and FDispatchable mark it as reachable both through its vtable
    /// and through IDispatch.
    /// </summary>
    [Guid("B6CD6554-E9CB-11D0-821F-00A0C91F9CA0")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface IActiveMovie2 : IActiveMovie
    {
        
        /// <summary>
        /// -552 is the stock OLE Automation dispatch ID for AboutBox, so late-bound callers find
        /// this method by that number rather than by its name.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void AboutBox();
        
        /// <summary>
        /// Run, Pause and Stop carry large DispIds unlike the small sequential ones used by most
        /// properties. Late-bound calls match on these exact numbers, so they must stay as written.
        /// </summary>
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Run();
        
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Pause();
        
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Stop();
        
        /// <summary>
        /// Read-only: only a getter is declared, so ImageSourceWidth and ImageSourceHeight cannot
        /// be assigned through this interface.
        /// </summary>
        [DispId(4)]
        new int ImageSourceWidth
        {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(5)]
        new int ImageSourceHeight
        {
            [DispId(5)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// The string getters from Author to Rating return a BSTR that the interop layer turns into
        /// a managed string. None of them has a setter, so these text fields can only be read here.
        /// </summary>
        [DispId(6)]
        new string Author
        {
            [DispId(6)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(7)]
        new string Title
        {
            [DispId(7)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(8)]
        new string Copyright
        {
            [DispId(8)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(9)]
        new string Description
        {
            [DispId(9)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        [DispId(10)]
        new string Rating
        {
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// FileName is the first string property with a setter. The value passed in is marshaled as
        /// a BSTR and is input only, so the control cannot change the caller's string.
        /// </summary>
        [DispId(11)]
        new string FileName
        {
            [DispId(11)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            
            // [param: In()] marks the value as travelling only into the COM call. The same marker
            // appears on every setter in this interface.
            [DispId(11)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Duration is exposed as a double with a getter only. CurrentPosition, SelectionStart and
        /// SelectionEnd share the double type and can also be set.
        /// </summary>
        [DispId(12)]
        new double Duration
        {
            [DispId(12)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// CurrentPosition can be both read and written, so assigning it passes a new double value
        /// to the control.
        /// </summary>
        [DispId(13)]
        new double CurrentPosition
        {
            [DispId(13)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(13)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(14)]
        new int PlayCount
        {
            [DispId(14)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(14)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(15)]
        new double SelectionStart
        {
            [DispId(15)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(15)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(16)]
        new double SelectionEnd
        {
            [DispId(16)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(16)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// CurrentState gives back the control's integer state cast to StateConstants. A value
        /// outside the enum's four members still arrives, just without a name.
        /// </summary>
        [DispId(17)]
        new StateConstants CurrentState
        {
            [DispId(17)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        [DispId(18)]
        new double Rate
        {
            [DispId(18)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(18)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Volume and Balance are plain ints passed through without any range check on the managed
        /// side, so any limits on them are up to the control.
        /// </summary>
        [DispId(19)]
        new int Volume
        {
            [DispId(19)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(19)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(20)]
        new int Balance
        {
            [DispId(20)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(20)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The bool properties that follow take no MarshalAs attribute, so COM interop uses its
        /// default bool marshaling, VARIANT_BOOL, for both getting and setting.
        /// </summary>
        [DispId(21)]
        new bool EnableContextMenu
        {
            [DispId(21)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(21)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(22)]
        new bool ShowDisplay
        {
            [DispId(22)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(22)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(23)]
        new bool ShowControls
        {
            [DispId(23)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(23)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(24)]
        new bool ShowPositionControls
        {
            [DispId(24)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(24)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(25)]
        new bool ShowSelectionControls
        {
            [DispId(25)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(25)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(26)]
        new bool ShowTracker
        {
            [DispId(26)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(26)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(27)]
        new bool EnablePositionControls
        {
            [DispId(27)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(27)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(28)]
        new bool EnableSelectionControls
        {
            [DispId(28)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(28)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(29)]
        new bool EnableTracker
        {
            [DispId(29)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(29)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(30)]
        new bool AllowHideDisplay
        {
            [DispId(30)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(30)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(31)]
        new bool AllowHideControls
        {
            [DispId(31)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(31)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(32)]
        new DisplayModeConstants DisplayMode
        {
            [DispId(32)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(32)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(33)]
        new bool AllowChangeDisplayMode
        {
            [DispId(33)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(33)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// FilterGraph is marshaled as a raw IUnknown. The getter returns a wrapper object that
        /// must be cast to the needed COM interface, and the setter passes any object on as
        /// IUnknown.
        /// </summary>
        [DispId(34)]
        new object FilterGraph
        {
            [DispId(34)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
            
            [DispId(34)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.IUnknown)]
            set;
        }
        
        /// <summary>
        /// FilterGraphDispatch has a getter only and is marshaled as IDispatch, so the object it
        /// returns can be used through late binding.
        /// </summary>
        [DispId(35)]
        new object FilterGraphDispatch
        {
            [DispId(35)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// The display colors are unsigned 32-bit values with no conversion to a managed color
        /// type, so callers pack and unpack the color themselves.
        /// </summary>
        [DispId(36)]
        new uint DisplayForeColor
        {
            [DispId(36)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(36)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(37)]
        new uint DisplayBackColor
        {
            [DispId(37)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(37)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// MovieWindowSize reads and writes WindowSizeConstants, so only the five sizes named in
        /// that enum have names on the managed side.
        /// </summary>
        [DispId(38)]
        new WindowSizeConstants MovieWindowSize
        {
            [DispId(38)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(38)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(39)]
        new bool FullScreenMode
        {
            [DispId(39)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(39)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(40)]
        new bool AutoStart
        {
            [DispId(40)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(40)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(41)]
        new bool AutoRewind
        {
            [DispId(41)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(41)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// -515 is the stock dispatch ID for a control's window handle. It is typed as a 32-bit int
        /// here, not IntPtr, and can only be read.
        /// </summary>
        [DispId(-515)]
        new int hWnd
        {
            [DispId(-515)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        
        /// <summary>
        /// Appearance (-520) and Enabled (-514) use stock OLE control dispatch IDs, while
        /// BorderStyle uses the control's own ID 42.
        /// </summary>
        [DispId(-520)]
        new AppearanceConstants Appearance
        {
            [DispId(-520)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(-520)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(42)]
        new BorderStyleConstants BorderStyle
        {
            [DispId(42)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(42)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        [DispId(-514)]
        new bool Enabled
        {
            [DispId(-514)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            
            [DispId(-514)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// Info is a read-only int. Its getter is also flagged hidden, so type-library browsers
        /// leave it out even though managed code can still call it.
        /// </summary>
        [DispId(1610743885)]
        new int Info
        {
            [DispId(1610743885)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            get;
        }
        
        /// <summary>
        /// IsSoundCardEnabled is a method, not a property. Its bool result uses the default COM
        /// bool marshaling, the same as the bool properties.
        /// </summary>
        [DispId(53)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new bool IsSoundCardEnabled();
        
        /// <summary>
        /// ReadyState uses the stock dispatch ID -525 and returns the control's value cast to
        /// ReadyStateConstants.
        /// </summary>
        [DispId(-525)]
        new ReadyStateConstants ReadyState
        {
            [DispId(-525)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
    }
    
    /// <summary>
    /// IActiveMovie3 has its own interface ID and, unlike IActiveMovie2, is not flagged hidden. A
    /// cast to it succeeds only if the COM object answers QueryInterface for this GUID.
    /// </summary>
    [Guid("265EC140-AE62-11D1-8500-00A0C91F9CA0")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface IActiveMovie3 : IActiveMovie2
    {
        
        /// <summary>
        /// These redeclared members keep the same DispIds as in IActiveMovie2. Late-bound calls
        /// through either interface therefore reach the same dispatch entries.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void AboutBox();
        
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Run();
        
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Pause();
        
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new void Stop();
        
        /// <summary>
        /// IsSoundCardEnabled is redeclared here with DispId 53, the same ID it has in
        /// IActiveMovie2.
        /// </summary>
        [DispId(53)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        new bool IsSoundCardEnabled();
    }
    
    /// <summary>
    /// ReadyStateConstants values match the integers returned by the ReadyState property.
    /// </summary>
    public enum ReadyStateConstants
    {
        
        amvUninitialized = 0,
        
        amvLoading = 1,
        
        /// <summary>
        /// No member is defined for 2: the values go from amvLoading = 1 straight to amvInteractive
        /// = 3. A returned 2 therefore shows up as the unnamed enum value 2.
        /// </summary>
        amvInteractive = 3,
        
        amvComplete = 4,
    }
    
    /// <summary>
    /// StateConstants values match the integers returned by CurrentState.
    /// </summary>
    public enum StateConstants
    {
        
        /// <summary>
        /// -1 marks the not-loaded state. Code that tests whether the state is at least amvStopped
        /// (0) leaves it out, while code that counts on only non-negative values would not.
        /// </summary>
        amvNotLoaded = -1,
        
        amvStopped = 0,
        
        amvPaused = 1,
        
        amvRunning = 2,
    }
    
    /// <summary>
    /// WindowSizeConstants is read and written through MovieWindowSize. The values are numbered
    /// from 0 to 4 with no gaps.
    /// </summary>
    public enum WindowSizeConstants
    {
        
        /// <summary>
        /// amvOriginalSize is 0, the default value of the enum type. A WindowSizeConstants field
        /// that is never assigned therefore reads as original size.
        /// </summary>
        amvOriginalSize = 0,
        
        amvDoubleOriginalSize = 1,
        
        amvOneSixteenthScreen = 2,
        
        amvOneFourthScreen = 3,
        
        amvOneHalfScreen = 4,
    }
}
