/*
 * Wraps one COM task panel group item. SetMargins passes four edge values, and Remove acts on the
 * item itself, so it takes no index.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("852587DC-796F-406C-A53F-EF86BE9754EC")]
	public class TaskPanelGroupItemClass : ITaskPanelGroupItem, TaskPanelGroupItem
	{
		[DispId(11)]
		public virtual extern void SetMargins([In] int Left, [In] int Top, [In] int Right, [In] int Bottom);
		
		[DispId(103)]
		public virtual extern void Remove();
	}
}
