/*
 * Wraps a COM tab paint manager; IsColorSupported asks the COM object about a single
 * XTPTabColorStyle value and returns its answer.
 */
using System;
using System.Runtime.InteropServices;

namespace XtremeSuiteControls
{
	[ComImport]
	[Guid("79EB54C2-BDD4-4257-8CF4-A2AB1674C51E")]
	[ClassInterface(ClassInterfaceType.None)]
	public class TabPaintManagerClass : ITabPaintManager, TabPaintManager
	{
		[DispId(10)]
		public virtual extern bool IsColorSupported(XTPTabColorStyle Color);
	}
}
