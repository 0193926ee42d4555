/*
 * Wraps one COM task panel group. Remove and SetIconSize both run on the COM object, and
 * SetIconSize takes the width and height as Cx and Cy.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("6AC5136A-B94D-4848-955C-1D0AFDD2862F")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TaskPanelGroupClass : ITaskPanelGroup, TaskPanelGroup
	{
		[DispId(103)]
		public virtual extern void Remove();
		[DispId(104)]
		public virtual extern void SetIconSize(int Cx, int Cy);
	}
}
