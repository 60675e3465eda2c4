/*
 * Wraps a creatable COM collection of points on a CAD surface, read by integer index through Item.
 * _Item takes the same index and has DispId 0, and DefaultMember names it. Late-bound default
 * indexing therefore performs the same lookup.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file CadPointsOnSurfaceClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("9CA26F44-7387-42A5-9942-D2A513FE7F34")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_Item")]
	[ComImport]
	public class CadPointsOnSurfaceClass : ICadPointsOnSurface, CadPointsOnSurface
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPointOnSurface Item (int Num);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPointOnSurface _Item (int Num);
	}

	#endregion
}
