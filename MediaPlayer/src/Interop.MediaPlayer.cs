/*
 * Declares the COM interop surface of a media player component: sink helpers and event providers
 * that join managed handlers to COM connection points, two creatable coclasses, and the player
 * interfaces. A provider wraps an event source cast to IConnectionPointContainer; in the one with
 * an event, the first add runs Init, which finds the connection point by a fixed IID and creates
 * the sink list, and each add advises a new sink whose cookie Unadvise later needs. These two
 * fields are guarded by lock(this) and torn down by Dispose. Warning 0108 is off because
 * IMediaPlayer2 redeclares each IMediaPlayer member without new.
 */
#pragma warning disable 0108

using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using ComTypes = System.Runtime.InteropServices.ComTypes;
namespace MediaPlayer
{
	/// <summary>
	/// ClassInterface(None) stops the runtime from generating a class interface, so COM sees this
	/// sink only through _IAsyncPProtEvents. That interface declares no methods, so the sink
	/// carries nothing but its cookie.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _IAsyncPProtEvents_SinkHelper : _IAsyncPProtEvents
	{
		/// <summary>
		/// This holds the cookie from Advise, and stays 0 until a subscription sets it.
		/// </summary>
		public int m_dwCookie;

		internal _IAsyncPProtEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
	}

	internal sealed partial class _IAsyncPProtEvents_EventProvider : _IAsyncPProtEvents_Event, System.IDisposable
	{
		/// <summary>
		/// The event source as cast in the constructor; it is assigned once and read only by Init,
		/// which asks it for the connection point.
		/// </summary>
		private ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Sinks advised through the current connection point, in the order they were added; it is
		/// created and cleared together with m_ConnectionPoint, so one is null exactly when the
		/// other is.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// The connection point from Init, or null when there is none; ReleaseConnectionPoint tests
		/// it before unadvising anything.
		/// </summary>
		private ComTypes.IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			ComTypes.IConnectionPoint connectionPoint = null;
			// Guid(byte[]) needs exactly 16 bytes. These bytes form the interface ID used to find
			// the event connection point, so none may change.
			byte[] iidBytes = new byte[] { 60, 170, 162, 61, 150, 61, 210, 17, 155, 210, 32, 76, 79, 79, 80, 32 };
			Guid iid = new Guid(iidBytes);
			// The ComTypes declaration returns void, so a failing HRESULT, such as when the source
			// has no connection point for this IID, is thrown as an exception and neither field
			// below is assigned.
			m_ConnectionPointContainer.FindConnectionPoint(ref iid, out connectionPoint);
			m_ConnectionPoint = connectionPoint;
			// A new list each time, so sinks from an earlier, released connection are never
			// carried into the next one.
			m_aEventSinkHelpers = new ArrayList();
		}

		public _IAsyncPProtEvents_EventProvider(object eventSource)
		{
			// The cast throws if the source does not implement IConnectionPointContainer. No
			// connection is made until the first subscription.
			m_ConnectionPointContainer = (ComTypes.IConnectionPointContainer)eventSource;
		}

		/// <summary>
		/// After the first call m_ConnectionPoint is null, so calling Dispose again makes
		/// ReleaseConnectionPoint return without doing anything.
		/// </summary>
		public void Dispose()
		{
			ReleaseConnectionPoint();
			GC.SuppressFinalize(this);
		}
	}

	/// <summary>
	/// Receives StateChange from the COM source once advised and passes it to the one delegate it
	/// holds. Each add creates its own sink, so a provider with three handlers has three sinks and
	/// three cookies.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _IRadioPlayerEvents_SinkHelper : _IRadioPlayerEvents
	{
		/// <summary>
		/// Public so the provider can set it after Advise and compare it in remove; it holds the
		/// value given to a single add, which may itself be a combined delegate.
		/// </summary>
		public _IRadioPlayerEvents_StateChangeEventHandler m_StateChangeDelegate;
		/// <summary>
		/// This is the cookie returned by Advise. Unadvise needs it to detach this sink.
		/// </summary>
		public int m_dwCookie;

		/// <summary>
		/// Called by the COM source through the sink's _IRadioPlayerEvents implementation; the four
		/// arguments reach the handler unchanged, and an exception thrown by the handler propagates
		/// out of this call.
		/// </summary>
		public void StateChange(string url, bool playing, int volume, bool muted)
		{
			// The delegate starts null and is assigned only after Advise returns, so an early
			// callback must be ignored here.
			if (m_StateChangeDelegate != null)
			{
				// No code here sets the field back to null after add assigns it, so it cannot turn
				// null between the test above and this call.
				m_StateChangeDelegate(url, playing, volume, muted);
			}
		}

		/// <summary>
		/// Both fields start empty; add then stores the cookie from Advise first and the delegate
		/// second.
		/// </summary>
		internal _IRadioPlayerEvents_SinkHelper()
		{
			m_dwCookie = 0;
			m_StateChangeDelegate = null;
		}
	}

	internal sealed partial class _IRadioPlayerEvents_EventProvider : _IRadioPlayerEvents_Event, System.IDisposable
	{
		/// <summary>
		/// Kept for the provider's whole life; each Init asks it again, so an add after the last
		/// remove or after Dispose finds the connection point anew.
		/// </summary>
		private ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// One sink per add, in add order. Remove scans from index 0, so when a handler was added
		/// more than once the oldest of its sinks is removed first.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Non-null from the first successful add until the last remove or Dispose; Dispose while
		/// handlers remain unadvises all of them in list order.
		/// </summary>
		private ComTypes.IConnectionPoint m_ConnectionPoint;

		/// <summary>
		/// Called only from add, inside its lock, so remove and ReleaseConnectionPoint never
		/// observe the connection point without its sink list.
		/// </summary>
		private void Init()
		{
			ComTypes.IConnectionPoint connectionPoint = null;
			// Guid(byte[]) needs exactly 16 bytes. These bytes name the event interface the
			// connection point is found by.
			byte[] iidBytes = new byte[] { 177, 99, 34, 156, 60, 62, 210, 17, 155, 211, 32, 76, 79, 79, 80, 32 };
			Guid iid = new Guid(iidBytes);
			// If this throws, nothing has been assigned, the add that called Init fails before
			// advising, and m_ConnectionPoint stays null, so the next add runs Init again.
			m_ConnectionPointContainer.FindConnectionPoint(ref iid, out connectionPoint);
			m_ConnectionPoint = connectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}

		/// <summary>
		/// The runtime creates this provider for a COM object when code subscribes through
		/// _IRadioPlayerEvents_Event, because that interface's ComEventInterface attribute names
		/// it; StateChange is the only event it carries.
		/// </summary>
		public event _IRadioPlayerEvents_StateChangeEventHandler StateChange
		{
			// A null value is still advised and stored: its sink drops every callback, and a later
			// remove of null never matches it because a match requires a non-null delegate.
			add
			{
				// Every add and remove runs under this lock, so the connection point, the sink
				// list and their lazy creation and release never interleave.
				lock (this)
				{
					// The connection point is found lazily on the first subscription. It is null
					// again after the last handler is removed, so a later add runs Init anew.
					if (m_ConnectionPoint == null)
					{
						Init();
					}
					_IRadioPlayerEvents_SinkHelper sinkHelper = new _IRadioPlayerEvents_SinkHelper();
					int cookie = 0;
					// Each add advises its own sink, even for a delegate already subscribed.
					// Adding the same handler twice gives two sinks and two cookies, and two
					// removes are needed. If Advise throws, the sink is never added to the list.
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					// The cookie is stored before the sink enters the list, so every listed sink
					// carries the cookie that Unadvise and ReleaseConnectionPoint need.
					sinkHelper.m_dwCookie = cookie;
					// The delegate is set after Advise, so a callback arriving in between finds it
					// null and is dropped by the check in the sink.
					sinkHelper.m_StateChangeDelegate = value;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
			}
			// Example: adding handler h twice gives sinks s1 and s2. The first remove sees count
			// 2, matches s1 at index 0, unadvises its cookie and keeps the connection since 2 > 1.
			// The second remove sees count 1, unadvises s2 and releases the connection point.
			remove
			{
				lock (this)
				{
					// The list is null before the first add and after the last remove, so removing
					// an unknown handler then does nothing.
					if (m_aEventSinkHelpers == null)
					{
						return;
					}
					// This count is taken before RemoveAt, so count <= 1 below means the removed
					// sink was the only one. With one sink, count is 1 and the list is now empty.
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
					{
						// The cast holds because add stores only _IRadioPlayerEvents_SinkHelper
						// objects in this list.
						_IRadioPlayerEvents_SinkHelper sinkHelper = (_IRadioPlayerEvents_SinkHelper)m_aEventSinkHelpers[index];
						// Delegate Equals compares target and method, so a new delegate built from
						// the same method and object matches the one added; a handler never added
						// matches nothing, and the remove does nothing.
						if (sinkHelper.m_StateChangeDelegate != null && sinkHelper.m_StateChangeDelegate.Equals(value))
						{
							// Only the first matching sink is removed, and the loop breaks right
							// after. The RemoveAt therefore never shifts an index the loop would
							// still read.
							m_aEventSinkHelpers.RemoveAt(index);
							// This cookie is the one Advise returned for this sink, so only this
							// subscription is detached; other sinks for the same handler stay
							// advised.
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count <= 1)
							{
								// With no sinks left, the connection point is released and both
								// fields are cleared, returning the provider to its state before
								// the first add.
								if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// The cast is the only check made here; a source that is a container but lacks this
		/// event's connection point fails later, in FindConnectionPoint at the first add.
		/// </summary>
		public _IRadioPlayerEvents_EventProvider(object eventSource)
		{
			m_ConnectionPointContainer = (ComTypes.IConnectionPointContainer)eventSource;
		}

		/// <summary>
		/// Dispose only clears the fields, so an add after Dispose runs Init again and reconnects
		/// to the same container.
		/// </summary>
		public void Dispose()
		{
			ReleaseConnectionPoint();
			GC.SuppressFinalize(this);
		}
	}

	/// <summary>
	/// Like the async sink, it implements an event interface with no methods here, so COM can
	/// advise it but it forwards nothing.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	public sealed class _IRadioViewEvents_SinkHelper : _IRadioViewEvents
	{
		/// <summary>
		/// Set from the Advise result and read by ReleaseConnectionPoint when it unadvises this
		/// sink; 0 until then.
		/// </summary>
		public int m_dwCookie;

		internal _IRadioViewEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}
	}

	internal sealed partial class _IRadioViewEvents_EventProvider : _IRadioViewEvents_Event, System.IDisposable
	{
		private ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		private ArrayList m_aEventSinkHelpers;
		private ComTypes.IConnectionPoint m_ConnectionPoint;

		/// <summary>
		/// Same steps as the other providers' Init, apart from the IID bytes; the three copies, and
		/// their ReleaseConnectionPoint halves, are kept alike.
		/// </summary>
		private void Init()
		{
			ComTypes.IConnectionPoint connectionPoint = null;
			// Guid(byte[]) needs exactly 16 bytes. These bytes name the event interface the
			// connection point is found by.
			byte[] iidBytes = new byte[] { 246, 77, 123, 132, 97, 75, 210, 17, 155, 219, 32, 76, 79, 79, 80, 32 };
			Guid iid = new Guid(iidBytes);
			m_ConnectionPointContainer.FindConnectionPoint(ref iid, out connectionPoint);
			m_ConnectionPoint = connectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}

		public _IRadioViewEvents_EventProvider(object eventSource)
		{
			m_ConnectionPointContainer = (ComTypes.IConnectionPointContainer)eventSource;
		}

		public void Dispose()
		{
			ReleaseConnectionPoint();
			GC.SuppressFinalize(this);
		}
	}

	/// <summary>
	/// These values go to the COM component unchanged. Numbering starts at 2, and the values must
	/// not be renumbered.
	/// </summary>
	public enum DVDMenuIDConstants
	{
		/// <summary>
		/// Values run consecutively from 2 to 7, so a loop from dvdMenu_Title to dvdMenu_Chapter
		/// covers all six, and casting 1 or 8 to this type yields a number with no name.
		/// </summary>
		dvdMenu_Title = 2,
		dvdMenu_Root = 3,
		dvdMenu_Subpicture = 4,
		dvdMenu_Audio = 5,
		dvdMenu_Angle = 6,
		dvdMenu_Chapter = 7,
	}
	/// <summary>
	/// TypeLibType(2) is FCanCreate, and with ComImport, constructing this class asks COM to create
	/// the object whose class ID is this Guid, not the IID of IDirectContainer. The
	/// ComSourceInterfaces string lists event interfaces by name, each ended by a null character,
	/// with an extra null closing the list, so this class names one source interface.
	/// </summary>
	[Guid("39A2C2A9-4778-11D2-9BDB-204C4F4F5020")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComSourceInterfaces("MediaPlayer._IDirectContainerEvents\0\0")]
	[TypeLibType(2)]
	[ComImport]
	public class DirectContainerClass : IDirectContainer, DirectContainer, _IDirectContainerEvents_Event
	{
		/// <summary>
		/// The ppunk argument is passed by reference and receives the created control.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void CreateControl([MarshalAs(UnmanagedType.BStr)] string bszClsid, uint dwClsContext, [MarshalAs(UnmanagedType.IUnknown)] ref object ppunk, uint dwWindowStyle);
		/// <summary>
		/// Extern members of a ComImport class have no managed body; each call is forwarded to the
		/// created COM object through the implemented interface that declares the same member, here
		/// IDirectContainer.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetServiceProvider([MarshalAs(UnmanagedType.Interface)] IServiceProvider pspSet);
		/// <summary>
		/// The site goes as a bare IUnknown pointer, so the runtime accepts any object and does not
		/// check which interfaces it supports.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void SetIInputObjectSite([MarshalAs(UnmanagedType.IUnknown)] object pios);
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void ShowControl();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void HideControl();
		/// <summary>
		/// Declared void, so a failing HRESULT is thrown as an exception and any success code, S_OK
		/// or another, is discarded before the caller sees it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void IsControlCreated();
		[MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void DestroyControl();
	}
	/// <summary>
	/// Creatable in the same way as DirectContainerClass under its own class ID; it exposes
	/// IDirectControl and names _IDirectControlEvents as its one source interface.
	/// </summary>
	[TypeLibType(2)]
	[ComSourceInterfaces("MediaPlayer._IDirectControlEvents\0\0")]
	[Guid("39A2C2A6-4778-11D2-9BDB-204C4F4F5020")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class DirectControlClass : IDirectControl, DirectControl, _IDirectControlEvents_Event
	{
		/// <summary>
		/// These DispIds are consecutive, 1610743808 then 1610743809, and equal those on
		/// IDirectControl; a late-bound call by name resolves to them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		public virtual extern void CreateView([MarshalAs(UnmanagedType.BStr)] string bszClsid);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610743809)]
		public virtual extern void DestroyAllViews();
	}
	/// <summary>
	/// InterfaceType(1) is InterfaceIsIUnknown: calls go straight through vtable slots in
	/// declaration order, with no IDispatch, so no member carries a DispId and moving any member
	/// sends calls to the wrong slot.
	/// </summary>
	[Guid("39A2C2A8-4778-11D2-9BDB-204C4F4F5020")]
	[InterfaceType(1)]
	[ComImport]
	public interface IDirectContainer
	{
		/// <summary>
		/// The class ID goes as a BSTR and both uint words pass through unchanged; ppunk is read
		/// and written, so whatever it holds on return replaces what was passed in.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void CreateControl([MarshalAs(UnmanagedType.BStr)] string bszClsid, uint dwClsContext, [MarshalAs(UnmanagedType.IUnknown)] ref object ppunk, uint dwWindowStyle);
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetServiceProvider([MarshalAs(UnmanagedType.Interface)] IServiceProvider pspSet);
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SetIInputObjectSite([MarshalAs(UnmanagedType.IUnknown)] object pios);
		[MethodImpl(MethodImplOptions.InternalCall)]
		void ShowControl();
		[MethodImpl(MethodImplOptions.InternalCall)]
		void HideControl();
		[MethodImpl(MethodImplOptions.InternalCall)]
		void IsControlCreated();
		/// <summary>
		/// The last slot of this interface; a new member can only be appended after it without
		/// moving the existing ones.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		void DestroyControl();
	}
	/// <summary>
	/// TypeLibType(4160) is 4096 (FDispatchable) plus 64 (FDual). With no InterfaceType attribute
	/// the runtime treats the interface as dual, so both vtable order and DispIds have to match the
	/// component.
	/// </summary>
	[Guid("39A2C2A5-4778-11D2-9BDB-204C4F4F5020")]
	[TypeLibType(4160)]
	[ComImport]
	public interface IDirectControl
	{
		/// <summary>
		/// bszClsid is marshaled as a BSTR for the call; a null string goes as a null BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610743808)]
		void CreateView([MarshalAs(UnmanagedType.BStr)] string bszClsid);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610743809)]
		void DestroyAllViews();
	}
	/// <summary>
	/// A dual interface with one member: IUnknown's three and IDispatch's four methods take slots 0
	/// to 6, so LoadMoniker is slot 7.
	/// </summary>
	[Guid("920F0DE3-91C5-11D2-828F-00C04FC99D4E")]
	[TypeLibType(4160)]
	[ComImport]
	public interface IMediaBindStream
	{
		/// <summary>
		/// Both arguments are [In] BSTRs the marshaler allocates for the call and frees after it;
		/// the component gets the transfer context first, then the URL.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(8004)]
		void LoadMoniker([MarshalAs(UnmanagedType.BStr)][In] string bszTransferContext, [MarshalAs(UnmanagedType.BStr)][In] string bszUrl);
	}
	/// <summary>
	/// Dual, like IDirectControl (4160). IMediaPlayer2 derives from it and repeats these members in
	/// the same order, so a change of order or DispId here has to be made there too.
	/// </summary>
	[Guid("22D6F311-B0F6-11D0-94AB-0080C74C7E95")]
	[TypeLibType(4160)]
	[ComImport]
	public interface IMediaPlayer
	{
		/// <summary>
		/// Properties with the DispIds, types and order that the AxMediaPlayer wrapper uses for them.
		/// </summary>
		[DispId(1027)]
		double CurrentPosition { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1027)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1027)] set; }
		/// <summary>
		/// Read-only, so only a getter slot exists; read-write properties such as CurrentPosition
		/// take two slots, get then set, and the vtable counts both.
		/// </summary>
		[DispId(1003)]
		double Duration { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1003)] get; }
		[DispId(1001)]
		int ImageSourceWidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1001)] get; }
		[DispId(1002)]
		int ImageSourceHeight { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1002)] get; }
		[DispId(1010)]
		int MarkerCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1010)] get; }
		/// <summary>
		/// bool in a COM interface marshals as VARIANT_BOOL by default, 0 for false and -1 for
		/// true, so these flags need no MarshalAs.
		/// </summary>
		[DispId(1011)]
		bool CanScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1011)] get; }
		[DispId(1012)]
		bool CanSeek { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1012)] get; }
		[DispId(1047)]
		bool CanSeekToMarkers { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1047)] get; }
		[DispId(1029)]
		int CurrentMarker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1029)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1029)] set; }
		/// <summary>
		/// The setter's string goes as a BSTR allocated for the call; the BSTR the getter returns
		/// is copied into a managed string and then freed by the marshaler.
		/// </summary>
		[DispId(1026)]
		string FileName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1026)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1026)] set; }
		[DispId(1009)]
		string SourceLink { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1009)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		/// <summary>
		/// DateTime in a COM signature marshals as an OLE Automation DATE, a double, and the
		/// marshaler converts it to DateTime on return.
		/// </summary>
		[DispId(1036)]
		DateTime CreationDate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1036)] get; }
		[DispId(1038)]
		string ErrorCorrection { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1038)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1037)]
		int Bandwidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1037)] get; }
		[DispId(1060)]
		int SourceProtocol { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1060)] get; }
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
		[DispId(1058)]
		bool IsBroadcast { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1058)] get; }
		[DispId(1080)]
		int BufferingProgress { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1080)] get; }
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
		[DispId(1070)]
		double BufferingTime { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1070)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1070)] set; }
		[DispId(1017)]
		bool AutoStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1017)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1017)] set; }
		[DispId(1018)]
		bool AutoRewind { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1018)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1018)] set; }
		[DispId(1028)]
		double Rate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1028)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1028)] set; }
		[DispId(1013)]
		bool SendKeyboardEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1013)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1013)] set; }
		[DispId(1014)]
		bool SendMouseClickEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1014)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1014)] set; }
		[DispId(1015)]
		bool SendMouseMoveEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1015)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1015)] set; }
		[DispId(1030)]
		int PlayCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1030)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1030)] set; }
		[DispId(1025)]
		bool ClickToPlay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1025)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1025)] set; }
		[DispId(1035)]
		bool AllowScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1035)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1035)] set; }
		[DispId(1021)]
		bool EnableContextMenu { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1021)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1021)] set; }
		[DispId(1044)]
		int CursorType { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1044)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1044)] set; }
		[DispId(1057)]
		int CodecCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1057)] get; }
		[DispId(1056)]
		bool AllowChangeDisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1056)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1056)] set; }
		[DispId(1059)]
		bool IsDurationValid { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1059)] get; }
		/// <summary>
		/// Returned as a raw int, while PlayState below is typed MPPlayStateConstants; both are
		/// four bytes on the wire, so they differ only in the managed type.
		/// </summary>
		[DispId(1061)]
		int OpenState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1061)] get; }
		[DispId(1062)]
		bool SendOpenStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1062)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1062)] set; }
		[DispId(1063)]
		bool SendWarningEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1063)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1063)] set; }
		[DispId(1064)]
		bool SendErrorEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1064)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1064)] set; }
		/// <summary>
		/// The value arrives as the component sends it: 0, 1 and 2 have the names mpStopped,
		/// mpPaused and mpPlaying, and any other number still casts into the enum without error.
		/// </summary>
		[DispId(1068)]
		MPPlayStateConstants PlayState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1068)] get; }
		[DispId(1069)]
		bool SendPlayStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1069)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1069)] set; }
		/// <summary>
		/// MPDisplaySizeConstants has no named members, so values come back as bare numbers typed
		/// as the enum, and a value is set by casting an int.
		/// </summary>
		[DispId(1032)]
		MPDisplaySizeConstants DisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1032)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1032)] set; }
		[DispId(1020)]
		bool InvokeURLs { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1020)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1020)] set; }
		[DispId(1082)]
		string BaseURL { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1082)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1082)] set; }
		[DispId(1083)]
		string DefaultFrame { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1083)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1083)] set; }
		[DispId(1065)]
		bool HasError { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1065)] get; }
		[DispId(1066)]
		string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1066)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1067)]
		int ErrorCode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1067)] get; }
		[DispId(1045)]
		bool AnimationAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1045)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1045)] set; }
		[DispId(1022)]
		bool TransparentAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1022)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1022)] set; }
		[DispId(19)]
		int Volume { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(19)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(19)] set; }
		[DispId(20)]
		int Balance { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(20)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(20)] set; }
		/// <summary>
		/// -525 is the OLE stock DispId for ReadyState, as -514 for Enabled and -500 for AutoSize
		/// below, so these three sit outside the player's 1000 range.
		/// </summary>
		[DispId(-525)]
		MPReadyStateConstants ReadyState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-525)] get; }
		[DispId(15)]
		double SelectionStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(15)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(15)] set; }
		[DispId(16)]
		double SelectionEnd { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(16)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(16)] set; }
		[DispId(22)]
		bool ShowDisplay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(22)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(22)] set; }
		[DispId(23)]
		bool ShowControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(23)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(23)] set; }
		[DispId(24)]
		bool ShowPositionControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(24)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(24)] set; }
		[DispId(26)]
		bool ShowTracker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(26)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(26)] set; }
		[DispId(27)]
		bool EnablePositionControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(27)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(27)] set; }
		[DispId(29)]
		bool EnableTracker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(29)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(29)] set; }
		[DispId(-514)]
		bool Enabled { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-514)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(-514)] set; }
		/// <summary>
		/// Colors travel as raw unsigned 32-bit values, passed through unchanged; a managed color
		/// has to be converted to such a uint before it is set.
		/// </summary>
		[DispId(36)]
		uint DisplayForeColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(36)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(36)] set; }
		[DispId(37)]
		uint DisplayBackColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(37)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(37)] set; }
		[DispId(32)]
		MPDisplayModeConstants DisplayMode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(32)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(32)] set; }
		[DispId(1103)]
		bool VideoBorder3D { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1103)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1103)] set; }
		[DispId(1101)]
		int VideoBorderWidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1101)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1101)] set; }
		[DispId(1102)]
		uint VideoBorderColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1102)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1102)] set; }
		[DispId(1088)]
		bool ShowGotoBar { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1088)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1088)] set; }
		[DispId(1086)]
		bool ShowStatusBar { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1086)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1086)] set; }
		[DispId(1084)]
		bool ShowCaptioning { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1084)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1084)] set; }
		[DispId(1107)]
		bool ShowAudioControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1107)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1107)] set; }
		[DispId(1085)]
		string CaptioningID { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1085)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1085)] set; }
		[DispId(1089)]
		bool Mute { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1089)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1089)] set; }
		[DispId(1093)]
		bool CanPreview { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1093)] get; }
		[DispId(1091)]
		bool PreviewMode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1091)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1091)] set; }
		[DispId(1094)]
		bool HasMultipleItems { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1094)] get; }
		[DispId(1095)]
		int Language { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1095)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1095)] set; }
		[DispId(1096)]
		int AudioStream { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1096)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1096)] set; }
		[DispId(1097)]
		string SAMIStyle { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1097)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1097)] set; }
		[DispId(1098)]
		string SAMILang { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1098)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1098)] set; }
		[DispId(1099)]
		string SAMIFileName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1099)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1099)] set; }
		[DispId(1100)]
		int StreamCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1100)] get; }
		[DispId(1106)]
		string ClientId { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1106)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1113)]
		int ConnectionSpeed { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1113)] get; }
		[DispId(-500)]
		bool AutoSize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-500)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(-500)] set; }
		[DispId(1108)]
		bool EnableFullScreenControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1108)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1108)] set; }
		/// <summary>
		/// object in a COM signature marshals as a VARIANT by default; the caller gets whatever
		/// object the component returns and must cast it or call it late-bound.
		/// </summary>
		[DispId(1109)]
		object ActiveMovie { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1109)] get; }
		[DispId(1110)]
		object NSPlay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1110)] get; }
		/// <summary>
		/// The last property before the methods; properties and methods share one vtable order, so
		/// a property added here would shift the slot of every method after it.
		/// </summary>
		[DispId(1112)]
		bool WindowlessVideo { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1112)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1112)] set; }
		/// <summary>
		/// Dispatch IDs must match the component's own. Declaration order must also match the
		/// component's vtable, so neither may be reordered or renumbered.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2001)]
		void Play();
		/// <summary>
		/// Stop has DispId 2003 and Pause 2002, so declaration order and DispId order differ; both
		/// stay as they are, since vtable calls use the order and late-bound calls use the ids.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2003)]
		void Stop();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2002)]
		void Pause();
		/// <summary>
		/// Without PreserveSig the COM method's retval becomes the double returned here, and a
		/// failing HRESULT is thrown as an exception instead of returned.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2004)]
		double GetMarkerTime([In] int MarkerNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2005)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMarkerName([In] int MarkerNum);
		/// <summary>
		/// This is a negative, reserved dispatch ID rather than one in the 2000 range used by the
		/// other members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void AboutBox();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2007)]
		bool GetCodecInstalled([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2008)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetCodecDescription([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2009)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetCodecURL([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2011)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMoreInfoURL([In] MPMoreInfoType MoreInfoType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2016)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMediaInfoString([In] MPMediaInfoType MediaInfoType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2006)]
		void Cancel();
		/// <summary>
		/// Open passes the file name as an argument under DispId 2010, while the FileName property
		/// sets it by assignment under DispId 1026; the two are separate members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2010)]
		void Open([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		/// <summary>
		/// DispId 53 lies in the low range shared with properties such as Volume (19) and
		/// DisplayMode (32), not in the 2000 range of the other methods.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(53)]
		bool IsSoundCardEnabled();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2023)]
		void Next();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2022)]
		void Previous();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2015)]
		void StreamSelect([In] int StreamNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2024)]
		void FastForward();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2025)]
		void FastReverse();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2019)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetStreamName([In] int StreamNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2020)]
		int GetStreamGroup([In] int StreamNum);
		/// <summary>
		/// The last member of IMediaPlayer; IMediaPlayer2's vtable continues from here, which is
		/// why that interface repeats everything above before its own additions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2021)]
		bool GetStreamSelected([In] int StreamNum);
	}
	/// <summary>
	/// The MediaPlayer coclass interface carries this same IID and names MediaPlayerClass as its
	/// class, so casting that object to IMediaPlayer2 queries this interface.
	/// </summary>
	[Guid("20D4F5E0-5475-11D2-9774-0000F80855E6")]
	[TypeLibType(4160)]
	[ComImport]
	public interface IMediaPlayer2 : IMediaPlayer
	{
		/// <summary>
		/// A ComImport interface derived from another does not inherit the base's vtable slots at
		/// runtime, so each IMediaPlayer member is redeclared here in the same order; each
		/// redeclaration hides the base member, which is the warning disabled at the top.
		/// </summary>
		[DispId(1027)]
		double CurrentPosition { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1027)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1027)] set; }
		[DispId(1003)]
		double Duration { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1003)] get; }
		[DispId(1001)]
		int ImageSourceWidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1001)] get; }
		[DispId(1002)]
		int ImageSourceHeight { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1002)] get; }
		[DispId(1010)]
		int MarkerCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1010)] get; }
		[DispId(1011)]
		bool CanScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1011)] get; }
		[DispId(1012)]
		bool CanSeek { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1012)] get; }
		[DispId(1047)]
		bool CanSeekToMarkers { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1047)] get; }
		/// <summary>
		/// Setting CurrentMarker through either interface reaches DispId 1029 and the same slot
		/// position, so code may hold whichever reference it has.
		/// </summary>
		[DispId(1029)]
		int CurrentMarker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1029)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1029)] set; }
		[DispId(1026)]
		string FileName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1026)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1026)] set; }
		[DispId(1009)]
		string SourceLink { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1009)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1036)]
		DateTime CreationDate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1036)] get; }
		[DispId(1038)]
		string ErrorCorrection { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1038)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1037)]
		int Bandwidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1037)] get; }
		[DispId(1060)]
		int SourceProtocol { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1060)] get; }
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
		[DispId(1058)]
		bool IsBroadcast { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1058)] get; }
		[DispId(1080)]
		int BufferingProgress { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1080)] get; }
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
		[DispId(1070)]
		double BufferingTime { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1070)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1070)] set; }
		[DispId(1017)]
		bool AutoStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1017)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1017)] set; }
		[DispId(1018)]
		bool AutoRewind { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1018)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1018)] set; }
		[DispId(1028)]
		double Rate { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1028)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1028)] set; }
		[DispId(1013)]
		bool SendKeyboardEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1013)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1013)] set; }
		[DispId(1014)]
		bool SendMouseClickEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1014)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1014)] set; }
		[DispId(1015)]
		bool SendMouseMoveEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1015)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1015)] set; }
		[DispId(1030)]
		int PlayCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1030)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1030)] set; }
		[DispId(1025)]
		bool ClickToPlay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1025)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1025)] set; }
		[DispId(1035)]
		bool AllowScan { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1035)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1035)] set; }
		[DispId(1021)]
		bool EnableContextMenu { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1021)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1021)] set; }
		[DispId(1044)]
		int CursorType { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1044)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1044)] set; }
		[DispId(1057)]
		int CodecCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1057)] get; }
		[DispId(1056)]
		bool AllowChangeDisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1056)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1056)] set; }
		[DispId(1059)]
		bool IsDurationValid { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1059)] get; }
		[DispId(1061)]
		int OpenState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1061)] get; }
		[DispId(1062)]
		bool SendOpenStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1062)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1062)] set; }
		[DispId(1063)]
		bool SendWarningEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1063)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1063)] set; }
		[DispId(1064)]
		bool SendErrorEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1064)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1064)] set; }
		/// <summary>
		/// Typed with the same enum as in IMediaPlayer; giving the two declarations different types
		/// would make them read the same slot's value as different types.
		/// </summary>
		[DispId(1068)]
		MPPlayStateConstants PlayState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1068)] get; }
		[DispId(1069)]
		bool SendPlayStateChangeEvents { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1069)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1069)] set; }
		[DispId(1032)]
		MPDisplaySizeConstants DisplaySize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1032)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1032)] set; }
		[DispId(1020)]
		bool InvokeURLs { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1020)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1020)] set; }
		[DispId(1082)]
		string BaseURL { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1082)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1082)] set; }
		[DispId(1083)]
		string DefaultFrame { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1083)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1083)] set; }
		[DispId(1065)]
		bool HasError { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1065)] get; }
		[DispId(1066)]
		string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1066)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1067)]
		int ErrorCode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1067)] get; }
		[DispId(1045)]
		bool AnimationAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1045)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1045)] set; }
		[DispId(1022)]
		bool TransparentAtStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1022)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1022)] set; }
		/// <summary>
		/// Volume and Balance keep DispIds 19 and 20 here too; if they differed from IMediaPlayer,
		/// late-bound and vtable calls through the two interfaces would disagree.
		/// </summary>
		[DispId(19)]
		int Volume { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(19)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(19)] set; }
		[DispId(20)]
		int Balance { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(20)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(20)] set; }
		[DispId(-525)]
		MPReadyStateConstants ReadyState { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-525)] get; }
		[DispId(15)]
		double SelectionStart { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(15)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(15)] set; }
		[DispId(16)]
		double SelectionEnd { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(16)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(16)] set; }
		[DispId(22)]
		bool ShowDisplay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(22)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(22)] set; }
		[DispId(23)]
		bool ShowControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(23)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(23)] set; }
		[DispId(24)]
		bool ShowPositionControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(24)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(24)] set; }
		[DispId(26)]
		bool ShowTracker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(26)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(26)] set; }
		[DispId(27)]
		bool EnablePositionControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(27)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(27)] set; }
		[DispId(29)]
		bool EnableTracker { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(29)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(29)] set; }
		[DispId(-514)]
		bool Enabled { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-514)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(-514)] set; }
		[DispId(36)]
		uint DisplayForeColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(36)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(36)] set; }
		[DispId(37)]
		uint DisplayBackColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(37)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(37)] set; }
		[DispId(32)]
		MPDisplayModeConstants DisplayMode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(32)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(32)] set; }
		[DispId(1103)]
		bool VideoBorder3D { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1103)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1103)] set; }
		[DispId(1101)]
		int VideoBorderWidth { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1101)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1101)] set; }
		[DispId(1102)]
		uint VideoBorderColor { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1102)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1102)] set; }
		[DispId(1088)]
		bool ShowGotoBar { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1088)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1088)] set; }
		[DispId(1086)]
		bool ShowStatusBar { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1086)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1086)] set; }
		[DispId(1084)]
		bool ShowCaptioning { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1084)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1084)] set; }
		[DispId(1107)]
		bool ShowAudioControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1107)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1107)] set; }
		[DispId(1085)]
		string CaptioningID { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1085)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1085)] set; }
		[DispId(1089)]
		bool Mute { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1089)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1089)] set; }
		[DispId(1093)]
		bool CanPreview { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1093)] get; }
		[DispId(1091)]
		bool PreviewMode { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1091)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1091)] set; }
		[DispId(1094)]
		bool HasMultipleItems { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1094)] get; }
		[DispId(1095)]
		int Language { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1095)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1095)] set; }
		[DispId(1096)]
		int AudioStream { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1096)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1096)] set; }
		[DispId(1097)]
		string SAMIStyle { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1097)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1097)] set; }
		[DispId(1098)]
		string SAMILang { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1098)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1098)] set; }
		[DispId(1099)]
		string SAMIFileName { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1099)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] [DispId(1099)] set; }
		[DispId(1100)]
		int StreamCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1100)] get; }
		[DispId(1106)]
		string ClientId { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1106)] [return: MarshalAs(UnmanagedType.BStr)] get; }
		[DispId(1113)]
		int ConnectionSpeed { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1113)] get; }
		[DispId(-500)]
		bool AutoSize { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(-500)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(-500)] set; }
		[DispId(1108)]
		bool EnableFullScreenControls { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1108)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1108)] set; }
		[DispId(1109)]
		object ActiveMovie { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1109)] get; }
		[DispId(1110)]
		object NSPlay { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1110)] get; }
		[DispId(1112)]
		bool WindowlessVideo { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1112)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] [DispId(1112)] set; }
		/// <summary>
		/// The methods follow the properties in the same interleaving as in IMediaPlayer; slot
		/// numbers count property accessors and methods together.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2001)]
		void Play();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2003)]
		void Stop();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2002)]
		void Pause();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2004)]
		double GetMarkerTime([In] int MarkerNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2005)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMarkerName([In] int MarkerNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-552)]
		void AboutBox();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2007)]
		bool GetCodecInstalled([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2008)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetCodecDescription([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2009)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetCodecURL([In] int CodecNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2011)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMoreInfoURL([In] MPMoreInfoType MoreInfoType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2016)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMediaInfoString([In] MPMediaInfoType MediaInfoType);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2006)]
		void Cancel();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2010)]
		void Open([In][MarshalAs(UnmanagedType.BStr)] string bstrFileName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(53)]
		bool IsSoundCardEnabled();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2023)]
		void Next();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2022)]
		void Previous();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2015)]
		void StreamSelect([In] int StreamNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2024)]
		void FastForward();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2025)]
		void FastReverse();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2019)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetStreamName([In] int StreamNum);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2020)]
		int GetStreamGroup([In] int StreamNum);
		/// <summary>
		/// The last redeclared base member; every slot after it exists only here, so a reference
		/// typed as IMediaPlayer cannot reach those members.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2021)]
		bool GetStreamSelected([In] int StreamNum);
		/// <summary>
		/// The members from here on are the ones added beyond IMediaPlayer. They must stay after
		/// the redeclared base members.
		/// </summary>
		[DispId(1500)]
		IMediaPlayerDvd DVD { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(1500)] get; }
		/// <summary>
		/// Two [In] arguments, an int and a BSTR, and a BSTR result taken from the COM method's
		/// retval and copied into a managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2028)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMediaParameter([In] int EntryNum, [In][MarshalAs(UnmanagedType.BStr)] string bstrParameterName);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2029)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string GetMediaParameterName([In] int EntryNum, [In] int Index);
		/// <summary>
		/// A read-only property placed between methods: its getter takes the slot after
		/// GetMediaParameterName and before GetCurrentEntry, so it must stay here rather than join
		/// the property block.
		/// </summary>
		[DispId(2030)]
		int EntryCount { [MethodImpl(MethodImplOptions.InternalCall)] [DispId(2030)] get; }
		/// <summary>
		/// GetCurrentEntry and SetCurrentEntry form a get/set pair declared as two methods, not one
		/// property, so each has its own DispId, 2031 and 2032.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2031)]
		int GetCurrentEntry();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2032)]
		void SetCurrentEntry([In] int EntryNumber);
		/// <summary>
		/// The last slot of IMediaPlayer2; MPShowDialogConstants has no named members, so the index
		/// is a cast int passed to the component unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(2033)]
		void ShowDialog([In] MPShowDialogConstants mpDialogIndex);
	}
}
