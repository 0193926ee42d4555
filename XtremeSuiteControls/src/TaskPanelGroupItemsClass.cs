/*
 * Wraps a COM collection of group items. Add creates an item under an ID that Find later looks up,
 * while Remove and Move work by position. GetEnumerator lets foreach walk the items through the
 * COM enumerator.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("C138D6BE-3E99-4501-8725-FFE62D9EE0B1")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TaskPanelGroupItemsClass : ITaskPanelGroupItems, TaskPanelGroupItems, IEnumerable
	{
		[DispId(2)]
		public virtual extern void Remove([In] int Index);
		[DispId(3)]
		public virtual extern void Clear();
		/// <summary>
		/// IconIndex is an optional object marshaled as a VARIANT, so callers may leave it out.
		/// </summary>
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TaskPanelGroupItem Add([In] int Id, [In, MarshalAs(UnmanagedType.BStr)] string Caption, [In] XTPTaskPanelItemType Type, [Optional, In, MarshalAs(UnmanagedType.Struct)] object IconIndex);
		
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TaskPanelGroupItem Find([In] int Id);
		
		[DispId(8)]
		public virtual extern void Move([MarshalAs(UnmanagedType.Interface)] TaskPanelGroupItem Item, [In] int Index);

		/// <summary>
		/// DispId -4 is the standard COM new-enum ID, and TypeLibFunc(1) marks it restricted. The
		/// custom marshaler turns the returned IEnumVARIANT into a .NET IEnumerator, which is what
		/// lets foreach work on this class.
		/// </summary>
		[TypeLibFunc(1)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
