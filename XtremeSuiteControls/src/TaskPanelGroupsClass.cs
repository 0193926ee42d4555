/*
 * Wraps a COM collection of task panel groups. Add creates a group from an ID and caption, Find
 * returns it again by that ID, and Remove and Move address groups by position. Enumeration goes
 * through the COM new-enum method.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("43EA6872-E618-4563-BC00-69C70210472A")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TaskPanelGroupsClass : ITaskPanelGroups, TaskPanelGroups, IEnumerable
	{
		[DispId(2)]
		public virtual extern void Remove([In] int Index);
	
		[DispId(3)]
		public virtual extern void Clear();
	
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TaskPanelGroup Add([In] int Id, [In, MarshalAs(UnmanagedType.BStr)] string Caption);
	
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern TaskPanelGroup Find([In] int Id);
	
		[DispId(8)]
		public virtual extern void Move([MarshalAs(UnmanagedType.Interface)] TaskPanelGroup Item, [In] int Index);
	
		/// <summary>
		/// Uses the same new-enum pattern, restricted by TypeLibFunc(1): the marshaler converts
		/// IEnumVARIANT to IEnumerator so the class satisfies IEnumerable.
		/// </summary>
		[DispId(-4)]
		[TypeLibFunc(1)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
	}
}
