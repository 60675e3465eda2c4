/*
 * Wraps a creatable COM collection of CAD windows looked up by a string ID, which is marshalled as
 * a BSTR. Item and _Item take the same argument and both return a CadWindow interface. _Item has
 * DispId 0 and is named by DefaultMember, so it serves late-bound default indexing.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file CadWindowsClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("01F079F6-0209-11D2-A88A-482A06000000")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_Item")]
	[ComImport]
	public class CadWindowsClass : ICadWindows, CadWindows
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(5)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadWindow Item ([MarshalAs(UnmanagedType.BStr)] string ID);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadWindow _Item ([MarshalAs(UnmanagedType.BStr)] string ID);
	}

	#endregion
}
