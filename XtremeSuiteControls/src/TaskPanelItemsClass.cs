/*
 * Wraps a COM collection of task panel items, where Remove and Move work by position and foreach
 * runs through the COM enumerator.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;

namespace XtremeSuiteControls
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("13EA6872-E618-4563-BC00-69C70210472A")]
	public class TaskPanelItemsClass : ITaskPanelItems, TaskPanelItems, IEnumerable
	{

		// methods

		[DispId(2)]
		public virtual extern void Remove([In] int Index);

		[DispId(3)]
		public virtual extern void Clear();
		
		[DispId(8)]
		public virtual extern void Move([MarshalAs(UnmanagedType.Interface)] TaskPanelItem Item, [In] int Index);

		/// <summary>
		/// DispId -4 with the restricted flag is the COM new-enum entry, and its IEnumVARIANT
		/// result is converted into an IEnumerator.
		/// </summary>
		[TypeLibFunc((short)1)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
