/*
 * Wraps ActiveX controls as Windows Forms controls and turns their COM events into .NET events.
 * Each Ax control class hosts a COM control by its class id. Its AttachInterfaces stores the
 * control's dispatch interface in the ocx field. Every forwarded property and method throws
 * InvalidActiveXStateException while ocx is null. CreateSink builds an event multicaster that
 * implements the control's COM event interface and registers it through a ConnectionPointCookie.
 * When a COM event arrives, the multicaster packs the arguments into an event object and calls the
 * parent's Raise method, then copies any writable result fields back into the COM ref or out
 * arguments.
 */
namespace AxXtremeSuiteControls
{
	using System;
	using System.Runtime.InteropServices;
	using System.Drawing;
	using System.ComponentModel;
	using System.Windows.Forms;

	/// <summary>
	/// Argument object for the group-expanding event. It is the only TaskPanel argument shown whose
	/// field is read back after the handlers run, so handlers can answer the control through it.
	/// </summary>
	public class _DTaskPanelEvents_GroupExpandingEvent 
	{   
		public XtremeSuiteControls.TaskPanelGroup group;
		public bool expanding;
		/// <summary>
		/// Starts with the value the control passed in. Whatever the handlers leave here is written
		/// back to the control's ref argument by GroupExpanding.
		/// </summary>
		public bool cancel;
		
		public _DTaskPanelEvents_GroupExpandingEvent(XtremeSuiteControls.TaskPanelGroup group, bool expanding, bool cancel)
		{                    
			this.group = group;
			this.expanding = expanding;
			this.cancel = cancel;
		}
	}

	public class _DTaskPanelEvents_GroupExpandedEvent 
	{   
		public XtremeSuiteControls.TaskPanelGroup group;
		public _DTaskPanelEvents_GroupExpandedEvent(XtremeSuiteControls.TaskPanelGroup group)
		{                    
			this.group = group;
		}
	}

	/// <summary>
	/// Argument object for key-up. Handlers may change keyCode, and KeyUp copies it back to the
	/// control; shift is only read.
	/// </summary>
	public class _DTaskPanelEvents_KeyUpEvent 
	{   
		public short keyCode;
		public short shift;
		public _DTaskPanelEvents_KeyUpEvent(short keyCode, short shift)
		{                    
			this.keyCode = keyCode;
			this.shift = shift;
		}
	}

	public class _DTaskPanelEvents_KeyDownEvent 
	{   
		public short keyCode;
		public short shift;
		public _DTaskPanelEvents_KeyDownEvent(short keyCode, short shift)
		{                    
			this.keyCode = keyCode;
			this.shift = shift;
		}
	}

	/// <summary>
	/// Receives the task panel's COM events and re-raises them on the owning AxTaskPanel.
	/// ClassInterfaceType.None makes COM see only the implemented event interface, not a generated
	/// class interface.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxTaskPanelEventMulticaster : XtremeSuiteControls._DTaskPanelEvents 
	{
		/// <summary>
		/// Owning control. Every forwarded event uses it as both the target and the sender.
		/// </summary>
		private AxTaskPanel parent;

		public AxTaskPanelEventMulticaster(AxTaskPanel parent) 
		{
			this.parent = parent;
		}


		/// <summary>
		/// The remaining handlers follow one pattern: wrap the COM arguments in a new event object,
		/// then call the parent's matching Raise method synchronously.
		/// </summary>
		public virtual void ItemClick(XtremeSuiteControls.TaskPanelGroupItem item)
		{
			_DTaskPanelEvents_ItemClickEvent e = new _DTaskPanelEvents_ItemClickEvent(item);

			parent.RaiseOnItemClick(parent, e);
		}
		
		public virtual void ItemRButtonDown(XtremeSuiteControls.TaskPanelItem item)
		{
			_DTaskPanelEvents_ItemRButtonDownEvent e = new _DTaskPanelEvents_ItemRButtonDownEvent(item);

			parent.RaiseOnItemRButtonDown(parent, e);
		}
		
		public virtual void BeginDrag(XtremeSuiteControls.TaskPanelGroupItem item)
		{
			_DTaskPanelEvents_BeginDragEvent e = new _DTaskPanelEvents_BeginDragEvent(item);

			parent.RaiseOnBeginDrag(parent, e);
		}

		public virtual void ItemDrop(XtremeSuiteControls.TaskPanelGroupItem item)
		{
			_DTaskPanelEvents_ItemDropEvent e = new _DTaskPanelEvents_ItemDropEvent(item);

			parent.RaiseOnItemDrop(parent, e);
		}

		/// <summary>
		/// The event object holds a copy of cancel. For example, the control passes cancel = false,
		/// a handler sets e.cancel = true, and the control then receives true through the ref
		/// parameter.
		/// </summary>
		public virtual void GroupExpanding(XtremeSuiteControls.TaskPanelGroup group, bool expanding, ref bool cancel)
		{
			_DTaskPanelEvents_GroupExpandingEvent e = new _DTaskPanelEvents_GroupExpandingEvent(group, expanding, cancel);

			parent.RaiseOnGroupExpanding(parent, e);

			// Without this copy-back, a handler's change to e.cancel would never reach the
			// control, because bool is copied by value into the event object.
			cancel = e.cancel;
		}

		public virtual void GroupExpanded(XtremeSuiteControls.TaskPanelGroup group)
		{
			_DTaskPanelEvents_GroupExpandedEvent e = new _DTaskPanelEvents_GroupExpandedEvent(group);

			parent.RaiseOnGroupExpanded(parent, e);
		}

		/// <summary>
		/// keyCode goes out by value in the event object and comes back through ref. A handler that
		/// sets e.keyCode = 0 makes the control see 0, while shift changes are discarded.
		/// </summary>
		public virtual void KeyUp(ref short keyCode, short shift)
		{
			_DTaskPanelEvents_KeyUpEvent e = new _DTaskPanelEvents_KeyUpEvent(keyCode, shift);

			parent.RaiseOnKeyUpEvent(parent, e);

			keyCode = e.keyCode;
		}

		public virtual void KeyDown(ref short keyCode, short shift)
		{
			_DTaskPanelEvents_KeyDownEvent e = new _DTaskPanelEvents_KeyDownEvent(keyCode, shift);

			parent.RaiseOnKeyDownEvent(parent, e);

			keyCode = e.keyCode;
		}
	}
}
namespace AxXtremeSuiteControls
{
	using System;
	using System.Runtime.InteropServices;
	using System.Drawing;
	using System.ComponentModel;
	using System.Windows.Forms;

	public class _DShortcutBarEvents_SelectedChangedEvent 
	{   
		public XtremeSuiteControls.ShortcutBarItem item;
		
		public _DShortcutBarEvents_SelectedChangedEvent(XtremeSuiteControls.ShortcutBarItem item)
		{                    
			this.item = item;
		}
	}

	/// <summary>
	/// Argument object for the expand-button press. It has no inputs and carries only the handlers'
	/// answer back to the control.
	/// </summary>
	public class _DShortcutBarEvents_ExpandButtonDownEvent 
	{   
		/// <summary>
		/// Defaults to false as a bool field. That default stays if no handler is attached or no
		/// handler sets it.
		/// </summary>
		public bool cancelMenu;
		
		public _DShortcutBarEvents_ExpandButtonDownEvent()
		{                    
		}
	}

	public class _DShortcutBarEvents_MouseUpEvent 
	{   
		public short button;
		public short shift;
		public int x;
		public int y;
		
		public _DShortcutBarEvents_MouseUpEvent(short button, short shift, int x, int y)
		{                    
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	/// <summary>
	/// Receives the shortcut bar's COM events and forwards them to the owning AxShortcutBar as .NET
	/// events.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxShortcutBarEventMulticaster : XtremeSuiteControls._DShortcutBarEvents 
	{
		private AxShortcutBar parent;

		public AxShortcutBarEventMulticaster(AxShortcutBar parent) 
		{
			this.parent = parent;
		}

		public virtual void SelectedChanged(XtremeSuiteControls.ShortcutBarItem item)
		{
			_DShortcutBarEvents_SelectedChangedEvent e = new _DShortcutBarEvents_SelectedChangedEvent(item);

			parent.RaiseOnSelectedChanged(parent, e);
		}

		/// <summary>
		/// The out parameter must be assigned before returning, so it always gets e.cancelMenu.
		/// That value is false unless a handler set it.
		/// </summary>
		public virtual void ExpandButtonDown(out bool cancelMenu)
		{
			_DShortcutBarEvents_ExpandButtonDownEvent e = new _DShortcutBarEvents_ExpandButtonDownEvent();

			parent.RaiseOnExpandButtonDown(parent, e);

			cancelMenu = e.cancelMenu;
		}

		public virtual void MouseUp(short button, short shift, int x, int y)
		{
			_DShortcutBarEvents_MouseUpEvent e = new _DShortcutBarEvents_MouseUpEvent(button, shift, x, y);

			parent.RaiseOnMouseUpEvent(parent, e);
		}
	}

	/// <summary>
	/// Hosts the shortcut bar COM control. The class id in the ClsidAttribute matches the string
	/// passed to the AxHost base constructor. Enumeration and indexing are forwarded to the COM
	/// object.
	/// </summary>
	[DefaultEvent("SelectedChanged")]
	[DefaultProperty("Item")]
	[AxHost.ClsidAttribute("{e2a64a6e-5a21-4e21-b622-b38a6b2f1f59}")]
	[DesignTimeVisible(true)]
	public class AxShortcutBar : AxHost, System.Collections.IEnumerable 
	{
		/// <summary>
		/// Null until AttachInterfaces succeeds. Most members check it and throw
		/// InvalidActiveXStateException, naming the member and the kind of access.
		/// </summary>
		private  XtremeSuiteControls._DShortcutBar ocx = null;
		private  AxShortcutBarEventMulticaster eventMulticaster = null;
		/// <summary>
		/// Set by CreateSink and used by DetachSink to unregister the event sink from the control's
		/// connection point.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;

		public AxShortcutBar() : 
				base("e2a64a6e-5a21-4e21-b622-b38a6b2f1f59") 
		{
			// Registers AboutBox with AxHost so the host can show the control's about box. The
			// call only works once ocx is attached.
			SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
		}

		/// <summary>
		/// Getter and setter forward straight to the COM property. They throw with PropertyGet or
		/// PropertySet when the control is not attached yet.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1)]
		public virtual XtremeSuiteControls.XTPShortcutBarPaintTheme VisualTheme
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VisualTheme", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.VisualTheme;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VisualTheme", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.VisualTheme = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(4)]
		[Browsable(false)]
		public virtual XtremeSuiteControls.ShortcutBarItem Selected
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Selected", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Selected;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Selected", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.Selected = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(5)]
		public virtual int ExpandedLinesCount
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ExpandedLinesCount", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ExpandedLinesCount;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ExpandedLinesCount", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.ExpandedLinesCount = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(6)]
		public virtual bool ClientPaneVisible
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ClientPaneVisible", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ClientPaneVisible;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ClientPaneVisible", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.ClientPaneVisible = value;
			}
		}

		/// <summary>
		/// DispId -515 is the standard COM window-handle dispatch id. The handle is exposed as a
		/// plain int.
		/// </summary>
		[Browsable(false)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(-515)]
		[ComAliasName("System.Int32")]
		public virtual int hWnd
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.hWnd;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.hWnd = value;
			}
		}

		/// <summary>
		/// Unlike the other properties, this one never throws. It reads from the COM control only
		/// when ocx is set and PropsValid() holds, and otherwise falls back to base.Enabled.
		/// </summary>
		[Browsable(true)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(-514)]
		public override bool Enabled
		{
			get
			{
				if (ocx != null && PropsValid())
				{
					return ocx.Enabled;
				}
				else 
				{
					return base.Enabled;
				}
			}
			set
			{
				// base.Enabled is set first and unconditionally, so the value is kept on the host
				// even before the COM control exists.
				base.Enabled = value;
				if (ocx != null)
				{
					ocx.Enabled = value;
				}
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(10)]
		[Browsable(false)]
		public virtual XtremeSuiteControls.ImageManagerIcons Icons
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Icons", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Icons;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Icons", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.Icons = value;
			}
		}

		/// <summary>
		/// DispId 0 is the COM default member. The exception reports the name "Item", matching
		/// DefaultProperty, rather than the indexer syntax.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[Browsable(false)]
		[DispId(0)]
		public virtual XtremeSuiteControls.ShortcutBarItem this[int index]
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Item", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx[index];
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(11)]
		public virtual int ItemCount
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ItemCount", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.ItemCount;
			}
		}
		/// <summary>
		/// Each event is null when nobody has subscribed. The Raise methods below check for that
		/// before invoking.
		/// </summary>
		public event _DShortcutBarEvents_SelectedChangedEventHandler SelectedChanged;
		public event _DShortcutBarEvents_ExpandButtonDownEventHandler ExpandButtonDown;
		public event _DShortcutBarEvents_MouseUpEventHandler MouseUpEvent;
		/// <summary>
		/// Forwards the id, caption and window handle unchanged and returns the item object the COM
		/// control creates.
		/// </summary>
		public virtual XtremeSuiteControls.ShortcutBarItem AddItem(int id, string caption, int hWnd)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AddItem", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			XtremeSuiteControls.ShortcutBarItem actual = ocx.AddItem(id, caption, hWnd);
			return actual;
		}

		public virtual void AddImageList(Object imageList)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AddImageList", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
				  ocx.AddImageList(imageList);
		}

		public virtual void RemoveItem(int id)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("RemoveItem", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
				  ocx.RemoveItem(id);
		}

		public virtual void RemoveAllItems()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("RemoveAllItems", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
				  ocx.RemoveAllItems();
		}

		public virtual XtremeSuiteControls.ShortcutBarItem FindItem(int id)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("FindItem", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			XtremeSuiteControls.ShortcutBarItem actual = ocx.FindItem(id);
			return actual;
		}

		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
				  ocx.AboutBox();
		}

		/// <summary>
		/// Returns the COM control's own enumerator, which lets foreach run over the bar through
		/// the IEnumerable interface.
		/// </summary>
		public virtual System.Collections.IEnumerator GetEnumerator()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetEnumerator", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			System.Collections.IEnumerator actual = ocx.GetEnumerator();
			return actual;
		}

		/// <summary>
		/// Coordinates are passed through without conversion, so they must already be in the space
		/// the COM control expects.
		/// </summary>
		public virtual XtremeSuiteControls.ShortcutBarItem HitTest(int x, int y)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("HitTest", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			XtremeSuiteControls.ShortcutBarItem actual = ocx.HitTest(x, y);
			return actual;
		}

		/// <summary>
		/// Connects the multicaster to the control's connection point for the shortcut bar event
		/// interface. It relies on ocx already being attached. If the connection throws, the
		/// exception is swallowed and no COM events reach the .NET handlers.
		/// </summary>
		protected override void CreateSink() 
		{
			try 
			{
				 eventMulticaster = new AxShortcutBarEventMulticaster(this);
				cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(XtremeSuiteControls._DShortcutBarEvents));
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Unregisters the sink. Any exception is ignored, including the one that occurs if
		/// CreateSink never assigned cookie.
		/// </summary>
		protected override void DetachSink() 
		{
			try 
			{
				cookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Casts the hosted object to its dispatch interface. If the cast throws, ocx stays null,
		/// and later members throw InvalidActiveXStateException instead of failing here.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try 
			{
				 ocx = (XtremeSuiteControls._DShortcutBar) this.GetOcx();
			}
			catch (Exception)
			{
			}
		}
		/// <summary>
		/// Runs the subscribed handlers synchronously on the caller's thread, so the multicaster
		/// can read the event object right after this returns.
		/// </summary>
		internal  void RaiseOnSelectedChanged(object sender, _DShortcutBarEvents_SelectedChangedEvent e) 
		{
			if (SelectedChanged != null)
			{
				 SelectedChanged(sender, e);
			}
		}
		/// <summary>
		/// Because the handlers run before this returns, AxShortcutBarEventMulticaster reads
		/// e.cancelMenu afterwards. With several handlers, the value left by the last assignment
		/// wins.
		/// </summary>
		internal  void RaiseOnExpandButtonDown(object sender, _DShortcutBarEvents_ExpandButtonDownEvent e) 
		{
			if (ExpandButtonDown != null)
			{
				 ExpandButtonDown(sender, e);
			}
		}
		internal  void RaiseOnMouseUpEvent(object sender, _DShortcutBarEvents_MouseUpEvent e) 
		{
			if (MouseUpEvent != null)
			{
				 MouseUpEvent(sender, e);
			}
		}
	}
}

namespace AxXtremeSuiteControls
{
	using System;
	using System.Runtime.InteropServices;
	using System.Drawing;
	using System.ComponentModel;
	using System.Windows.Forms;

	/// <summary>
	/// Event sink for the caption control. It implements the caption event interface so CreateSink
	/// can register it, and keeps the owning control as its parent.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxShortcutCaptionEventMulticaster : XtremeSuiteControls._DShortcutCaptionEvents 
	{
		private AxShortcutCaption parent;

		public AxShortcutCaptionEventMulticaster(AxShortcutCaption parent) 
		{
			this.parent = parent;
		}
	}

	/// <summary>
	/// Hosts the shortcut caption COM control. It uses the same attach-then-sink lifecycle as
	/// AxShortcutBar, with caption, font, alignment and gradient properties forwarded to ocx.
	/// </summary>
	[AxHost.ClsidAttribute("{6b269ff3-adc9-4c01-a325-9c7aa76a9565}")]
	[DesignTimeVisible(true)]
	public class AxShortcutCaption : AxHost 
	{
		private  XtremeSuiteControls._DShortcutCaption ocx = null;
		private  AxShortcutCaptionEventMulticaster eventMulticaster = null;
		private AxHost.ConnectionPointCookie cookie;

		public AxShortcutCaption() : 
				base("6b269ff3-adc9-4c01-a325-9c7aa76a9565") 
		{
			SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(1)]
		public virtual XtremeSuiteControls.XTPShortcutBarPaintTheme VisualTheme
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VisualTheme", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.VisualTheme;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VisualTheme", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.VisualTheme = value;
			}
		}

		/// <summary>
		/// DispId -518 is the standard COM caption dispatch id.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(-518)]
		public virtual string Caption
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Caption;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Caption", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.Caption = value;
			}
		}

		/// <summary>
		/// Like Enabled, this property does not throw. It converts the COM IFont to a .NET Font
		/// when attached and valid, and otherwise uses base.Font.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(-512)]
		[Browsable(true)]
		[ComAliasName("stdole.StdFont")]
		public override Font Font
		{
			get
			{
				if (ocx != null && PropsValid())
				{
					return GetFontFromIFont(ocx.Font);
				}
				else 
				{
					return base.Font;
				}
			}
			set
			{
				base.Font = value;
				if (ocx != null)
				{
					// GetIFontFromFont builds a COM font, and the cast to stdole.StdFont matches
					// the type the COM property declares.
					ocx.Font = (stdole.StdFont) GetIFontFromFont(value);
				}
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(2)]
		public virtual bool SubItemCaption
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SubItemCaption", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.SubItemCaption;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SubItemCaption", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.SubItemCaption = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(3)]
		public virtual XtremeSuiteControls.XTPTextAlignment Alignment
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Alignment", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Alignment;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Alignment", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.Alignment = value;
			}
		}

		/// <summary>
		/// The COM side stores an OLE color as an unsigned integer. GetColorFromOleColor and
		/// GetOleColorFromColor convert in each direction, so callers work with
		/// System.Drawing.Color only.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(4)]
		[ComAliasName("System.UInt32")]
		public virtual Color GradientColorLight
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientColorLight", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return GetColorFromOleColor(ocx.GradientColorLight);
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientColorLight", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.GradientColorLight = GetOleColorFromColor(value);
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(5)]
		[ComAliasName("System.UInt32")]
		public virtual Color GradientColorDark
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientColorDark", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return GetColorFromOleColor(ocx.GradientColorDark);
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientColorDark", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.GradientColorDark = GetOleColorFromColor(value);
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(6)]
		public virtual bool GradientHorizontal
		{
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientHorizontal", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.GradientHorizontal;
			}
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GradientHorizontal", AxHost.ActiveXInvokeKind.PropertySet);
				}
					  ocx.GradientHorizontal = value;
			}
		}

		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
				  ocx.AboutBox();
		}

		/// <summary>
		/// Same registration as AxShortcutBar.CreateSink, but against the caption event interface.
		/// A failure is swallowed and leaves cookie unset.
		/// </summary>
		protected override void CreateSink() 
		{
			try 
			{
				 eventMulticaster = new AxShortcutCaptionEventMulticaster(this);
				cookie = new AxHost.ConnectionPointCookie(this.ocx, eventMulticaster, typeof(XtremeSuiteControls._DShortcutCaptionEvents));
			}
			catch (Exception)
			{
			}
		}

		protected override void DetachSink() 
		{
			try 
			{
				cookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// A failed cast leaves ocx null, and every forwarded caption member except Font then
		/// throws InvalidActiveXStateException.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try 
			{
				 ocx = (XtremeSuiteControls._DShortcutCaption) this.GetOcx();
			}
			catch (Exception)
			{
			}
		}
	}
}
