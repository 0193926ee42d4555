/*
 * Exposes a COM tab control to .NET. Every method is extern, so each call is forwarded through the
 * runtime wrapper to the COM object by its dispatch ID. Tabs come back as TabControlItem
 * interfaces from Item, InsertItem and HitTest.
 */
using System;
using System.Runtime.InteropServices;
using System.Reflection;

namespace XtremeSuiteControls
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
	[DefaultMember("Item")]
	[Guid("B2C51FB3-F224-45BB-92AD-E88394FB6672")]
	[ComSourceInterfaces("XtremeSuiteControls._DTabControlEvents\0\0")]
	public class TabControlClass : _DTabControl, TabControl, _DTabControlEvents_Event
	{

		// methods

		[DispId(-552)]
		public virtual extern void AboutBox();

		/// <summary>
		/// DispId 0 is the COM default member, which matches DefaultMember("Item"), so late-bound
		/// callers that use the default member reach this method.
		/// </summary>
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TabControlItem Item(int Index);

		[DispId(1)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TabControlItem InsertItem(int Index, [MarshalAs(UnmanagedType.BStr)] string Caption, [ComAliasName("stdole.OLE_HANDLE")] int Child, int Image);

		[DispId(3)]
		public virtual extern void SetImageList([MarshalAs(UnmanagedType.IDispatch)] object ImageList);

		[DispId(4)]
		public virtual extern void RemoveItem(int Index);


		[DispId(6)]
		public virtual extern void RemoveAll();

		[DispId(9)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TabControlItem HitTest(int x, int y);
	}
}
