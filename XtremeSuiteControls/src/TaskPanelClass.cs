/*
 * Exposes a COM task panel control to .NET, and its TypeLibType flags mark it as creatable,
 * licensed and a control. Every method is extern and runs on the COM object through its dispatch
 * ID. Image lists go in as IDispatch objects, and several setters take four edge margins.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
	[ComSourceInterfaces("XtremeSuiteControls._DTaskPanelEvents\0\0")]
	[Guid("13ACB0A2-CADA-45F8-879B-910F47C50FF7")]
	public class TaskPanelClass : _DTaskPanel, TaskPanel, _DTaskPanelEvents_Event
	{

		// methods

		[DispId(-552)]
		public virtual extern void AboutBox();


		/// <summary>
		/// ImageList reaches the COM side as an IDispatch pointer, not as a typed interface.
		/// </summary>
		[DispId(3)]
		public virtual extern void SetImageList([MarshalAs(UnmanagedType.IDispatch)] object ImageList);

		[DispId(9)]
		public virtual extern void Reposition();

		[DispId(4)]
		public virtual extern void AddIconHandle([In] int Handle);

		/// <summary>
		/// Takes a fifth value, Middle, beyond the four edges that the other margin setters accept.
		/// </summary>
		[DispId(7)]
		public virtual extern void SetMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom, [In] int Middle);

		[DispId(8)]
		public virtual extern void SetGroupImageList([MarshalAs(UnmanagedType.IDispatch)] object ImageList);

		[DispId(18)]
		public virtual extern void SetIconSize(int Cx, int Cy);

		[DispId(20)]
		public virtual extern void SetGroupInnerMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom);

		[DispId(21)]
		public virtual extern void SetGroupOuterMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom);

		[DispId(22)]
		public virtual extern void SetItemInnerMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom);

		[DispId(23)]
		public virtual extern void SetItemOuterMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom);

		/// <summary>
		/// Takes the item as a COM interface pointer rather than by index or ID.
		/// </summary>
		[DispId(24)]
		public virtual extern void RenameItem([MarshalAs(UnmanagedType.Interface)] TaskPanelItem Item);
	}
}
