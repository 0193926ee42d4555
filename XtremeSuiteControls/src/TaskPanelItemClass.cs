/*
 * Wraps one COM task panel item; IsGroup reports whether the COM object is a group, and Remove
 * deletes the item itself.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("152587DC-796F-406C-A53F-EF86BE9754EC")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TaskPanelItemClass : ITaskPanelItem, TaskPanelItem
	{
		[DispId(102)]
		public virtual extern bool IsGroup();
		[DispId(103)]
		public virtual extern void Remove();
	}
}
