/*
 * Wraps a creatable COM CAD window. Its one declared method, Print, forwards a print option and a
 * rulers flag to the native window and returns a bool status. DefaultMember points late-bound
 * default access at _Visible.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file CadWindowClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("01F079F3-0209-11D2-A88A-482A06000000")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_Visible")]
	[ComImport]
	public class CadWindowClass : ICadWindow, CadWindow
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(8)]
		public virtual extern bool Print (ENUM_CADPRINTOPTIONS Option, bool DrawRulers);
	}

	#endregion
}
