/*
 * Declares the .NET side of a COM gauge control: its dispatch interface, its event interface, the
 * enums for its settings, and a helper that turns incoming COM event calls into delegate calls.
 * The control calls back through _DCarEvents. _DCarEvents_SinkHelper implements that interface and
 * forwards each call to the matching delegate field, skipping any field left null. CarClass and
 * the Car interface expose the control's methods, which the runtime routes to the COM object by
 * DispId. They also expose one .NET event per _DCarEvents call, and the delegate types give those
 * events the same parameters as the COM calls.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace CARLib
{
	/// <summary>
	/// With ClassInterface None, COM sees only the _DCarEvents methods of this sink, and FHidden
	/// marks it as not for display when the type library is browsed.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class _DCarEvents_SinkHelper : _DCarEvents
	{
		/// <summary>
		/// Each m_*Delegate field holds the handlers for one event, and the fields are public so
		/// other code can combine or remove them. A null field means that event is dropped, because
		/// every forwarding method checks for null before invoking.
		/// </summary>
		public _DCarEvents_ClickEventHandler m_ClickDelegate;
		public _DCarEvents_DblClickEventHandler m_DblClickDelegate;
		public _DCarEvents_KeyDownEventHandler m_KeyDownDelegate;
		public _DCarEvents_KeyPressEventHandler m_KeyPressDelegate;
		public _DCarEvents_KeyUpEventHandler m_KeyUpDelegate;
		public _DCarEvents_MouseDownEventHandler m_MouseDownDelegate;
		public _DCarEvents_MouseMoveEventHandler m_MouseMoveDelegate;
		public _DCarEvents_MouseUpEventHandler m_MouseUpDelegate;
		public _DCarEvents_ChangeEventHandler m_ChangeDelegate;
		public _DCarEvents_TurnEventHandler m_TurnDelegate;
		/// <summary>
		/// Set to 0 by the constructor; this class never reads or writes it afterwards.
		/// </summary>
		public int m_dwCookie;
		/// <summary>
		/// When several handlers are combined in the field, all of them run in the order they were
		/// added.
		/// </summary>
		public void Click()
		{
			if (this.m_ClickDelegate != null)
			{
				this.m_ClickDelegate();
			}
		}
		public void DblClick()
		{
			if (this.m_DblClickDelegate != null)
			{
				this.m_DblClickDelegate();
			}
		}
		/// <summary>
		/// KeyCode goes by reference through the delegate, so a handler's change reaches the
		/// caller. With two handlers, the second sees what the first wrote: if the control sends 65
		/// and the first handler sets 0, the second receives 0, and 0 goes back.
		/// </summary>
		public void KeyDown(ref short KeyCode, short Shift)
		{
			if (this.m_KeyDownDelegate != null)
			{
				this.m_KeyDownDelegate(ref KeyCode, Shift);
			}
		}
		/// <summary>
		/// Same by-reference rule as KeyDown: the value left in KeyAscii after the last handler
		/// runs is what the caller sees.
		/// </summary>
		public void KeyPress(ref short KeyAscii)
		{
			if (this.m_KeyPressDelegate != null)
			{
				this.m_KeyPressDelegate(ref KeyAscii);
			}
		}
		public void KeyUp(ref short KeyCode, short Shift)
		{
			if (this.m_KeyUpDelegate != null)
			{
				this.m_KeyUpDelegate(ref KeyCode, Shift);
			}
		}
		/// <summary>
		/// Button and Shift pass through unchanged; x and y carry the OLE_XPOS_PIXELS and
		/// OLE_YPOS_PIXELS aliases declared on the matching delegate.
		/// </summary>
		public void MouseDown(short Button, short Shift, int x, int y)
		{
			if (this.m_MouseDownDelegate != null)
			{
				this.m_MouseDownDelegate(Button, Shift, x, y);
			}
		}
		public void MouseMove(short Button, short Shift, int x, int y)
		{
			if (this.m_MouseMoveDelegate != null)
			{
				this.m_MouseMoveDelegate(Button, Shift, x, y);
			}
		}
		public void MouseUp(short Button, short Shift, int x, int y)
		{
			if (this.m_MouseUpDelegate != null)
			{
				this.m_MouseUpDelegate(Button, Shift, x, y);
			}
		}
		public void Change()
		{
			if (this.m_ChangeDelegate != null)
			{
				this.m_ChangeDelegate();
			}
		}
		public void Turn()
		{
			if (this.m_TurnDelegate != null)
			{
				this.m_TurnDelegate();
			}
		}
		/// <summary>
		/// Internal, so only code in this assembly creates sinks. Every delegate starts null, so a
		/// new sink ignores all events until a field is assigned.
		/// </summary>
		internal _DCarEvents_SinkHelper()
		{
			this.m_dwCookie = 0;
			this.m_ClickDelegate = null;
			this.m_DblClickDelegate = null;
			this.m_KeyDownDelegate = null;
			this.m_KeyPressDelegate = null;
			this.m_KeyUpDelegate = null;
			this.m_MouseDownDelegate = null;
			this.m_MouseMoveDelegate = null;
			this.m_MouseUpDelegate = null;
			this.m_ChangeDelegate = null;
			this.m_TurnDelegate = null;
		}
	}
	/// <summary>
	/// ComImport with extern members means the runtime supplies the bodies and calls go to the COM
	/// object. ComSourceInterfaces names _DCarEvents as the interface whose calls surface as the
	/// events below. The flags mark the class as a creatable, licensed control.
	/// </summary>
	[ComImport, Guid("F84BA0A3-7408-11CF-BC8B-207402C10627"), ComSourceInterfaces("CARLib._DCarEvents\0\0"), DefaultMember("_Value"), TypeLibType(TypeLibTypeFlags.FControl | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
	public class CarClass : _DCar, Car, _DCarEvents_Event
	{
		/// <summary>
		/// DispIds 54, 55, 56 and -552 repeat those in _DCar; calls are matched by these ids, so
		/// the two declarations must stay in step.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(54)]
		public virtual extern void ShowPropertyPage();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(55)]
		public virtual extern void Redraw();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(56)]
		public virtual extern void RedrawStatic();
		/// <summary>
		/// -552 is the standard OLE DISPID for an About box.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-552)]
		public virtual extern void AboutBox();
		/// <summary>
		/// Adding or removing a handler here is carried out by the runtime, since these events are
		/// extern.
		/// </summary>
		public virtual extern event _DCarEvents_ClickEventHandler Click;
		public virtual extern event _DCarEvents_DblClickEventHandler DblClick;
		public virtual extern event _DCarEvents_KeyDownEventHandler KeyDown;
		public virtual extern event _DCarEvents_KeyPressEventHandler KeyPress;
		public virtual extern event _DCarEvents_KeyUpEventHandler KeyUp;
		public virtual extern event _DCarEvents_MouseDownEventHandler MouseDown;
		public virtual extern event _DCarEvents_MouseMoveEventHandler MouseMove;
		public virtual extern event _DCarEvents_MouseUpEventHandler MouseUp;
		public virtual extern event _DCarEvents_ChangeEventHandler Change;
		public virtual extern event _DCarEvents_TurnEventHandler Turn;
	}
	/// <summary>
	/// InterfaceIsIDispatch means each call goes through IDispatch::Invoke with its DispId rather
	/// than through a vtable slot.
	/// </summary>
	[ComImport, Guid("F84BA0A1-7408-11CF-BC8B-207402C10627"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden), DefaultMember("_Value")]
	public interface _DCar
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(54)]
		void ShowPropertyPage();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(55)]
		void Redraw();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(56)]
		void RedrawStatic();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-552)]
		void AboutBox();
	}
	/// <summary>
	/// Coclass interface of the gauge control: the dispatch interface and its events in one type.
	/// </summary>
	[ComImport, Guid("F84BA0A1-7408-11CF-BC8B-207402C10627"), CoClass(typeof(CarClass))]
	public interface Car : _DCar, _DCarEvents_Event
	{
	}
	/// <summary>
	/// Event form of _DCarEvents: one .NET event for each outgoing call of the control.
	/// </summary>
	[ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface _DCarEvents_Event
	{
		/// <summary>
		/// Each event pairs with the _DCarEvents method of the same name and uses the delegate type
		/// whose parameters copy that method's.
		/// </summary>
		event _DCarEvents_ClickEventHandler Click;
		event _DCarEvents_DblClickEventHandler DblClick;
		event _DCarEvents_KeyDownEventHandler KeyDown;
		event _DCarEvents_KeyPressEventHandler KeyPress;
		event _DCarEvents_KeyUpEventHandler KeyUp;
		event _DCarEvents_MouseDownEventHandler MouseDown;
		event _DCarEvents_MouseMoveEventHandler MouseMove;
		event _DCarEvents_MouseUpEventHandler MouseUp;
		event _DCarEvents_ChangeEventHandler Change;
		event _DCarEvents_TurnEventHandler Turn;
	}
	/// <summary>
	/// ComVisible(false) keeps these delegate types out of COM; they serve only .NET subscribers
	/// and the sink's fields.
	/// </summary>
	[ComVisible(false)]
	public delegate void _DCarEvents_ChangeEventHandler();
	[ComVisible(false)]
	public delegate void _DCarEvents_ClickEventHandler();
	[ComVisible(false)]
	public delegate void _DCarEvents_DblClickEventHandler();
	[ComVisible(false)]
	public delegate void _DCarEvents_KeyDownEventHandler(ref short KeyCode, short Shift);
	[ComVisible(false)]
	public delegate void _DCarEvents_KeyPressEventHandler(ref short KeyAscii);
	[ComVisible(false)]
	public delegate void _DCarEvents_KeyUpEventHandler(ref short KeyCode, short Shift);
	[ComVisible(false)]
	public delegate void _DCarEvents_MouseDownEventHandler(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
	[ComVisible(false)]
	public delegate void _DCarEvents_MouseMoveEventHandler(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
	[ComVisible(false)]
	public delegate void _DCarEvents_MouseUpEventHandler(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
	[ComVisible(false)]
	public delegate void _DCarEvents_TurnEventHandler();
	/// <summary>
	/// Members number from 0 in declaration order: AlignLeft 0, AlignRight 1, AlignCenter 2.
	/// Reordering them changes the number each name carries.
	/// </summary>
	public enum enumAlignStyle
	{
		AlignLeft,
		AlignRight,
		AlignCenter
	}
	public enum enumBevelStyle
	{
		NoBevel,
		BevelRaised,
		BevelLowered
	}
	/// <summary>
	/// NoFrame is 0, FrameRectangle 1, FrameCircle 2, UserDefinedFrame 3.
	/// </summary>
	public enum enumFrameStyle
	{
		NoFrame,
		FrameRectangle,
		FrameCircle,
		UserDefinedFrame
	}
	/// <summary>
	/// Tachometer is 0 and each later member adds one, up to Voltage at 5.
	/// </summary>
	public enum enumGaugeType
	{
		Tachometer,
		Speedometer,
		FuelGauge,
		OilPressure,
		WaterTemperature,
		Voltage
	}
	/// <summary>
	/// The outgoing interface named by CarClass's ComSourceInterfaces; _DCarEvents_SinkHelper
	/// implements it to receive the calls.
	/// </summary>
	[ComImport, Guid("F84BA0A2-7408-11CF-BC8B-207402C10627"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
	public interface _DCarEvents
	{
		/// <summary>
		/// DispIds -600 through -607 are the standard OLE stock-event ids for click, double-click,
		/// key and mouse events; Change and Turn use the control's own ids 1 and 2.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-600)]
		void Click();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-601)]
		void DblClick();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-602)]
		void KeyDown(ref short KeyCode, short Shift);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-603)]
		void KeyPress(ref short KeyAscii);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-604)]
		void KeyUp(ref short KeyCode, short Shift);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-605)]
		void MouseDown(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-606)]
		void MouseMove(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-607)]
		void MouseUp(short Button, short Shift, [ComAliasName("StdType.OLE_XPOS_PIXELS")] int x, [ComAliasName("StdType.OLE_YPOS_PIXELS")] int y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
		void Change();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
		void Turn();
	}
}
