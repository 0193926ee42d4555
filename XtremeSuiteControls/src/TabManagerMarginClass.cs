/*
 * Wraps a COM margin object whose one method, SetRect, passes four edge values straight to the COM
 * side.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("E245C475-92F4-4AF7-9231-F158D1A035C3")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TabManagerMarginClass : ITabManagerMargin, TabManagerMargin
	{
		[DispId(5)]
		public virtual extern void SetRect(int Left, int Top, int Right, int Bottom);
	}
}
