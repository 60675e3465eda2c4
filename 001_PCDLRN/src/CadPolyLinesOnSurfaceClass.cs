/*
 * Wraps a creatable COM collection of polylines on a CAD surface, the CadPolyLinesOnSurface type
 * that CadModelClass's slice methods return. Polylines are read by integer index through Item.
 * _Item, with DispId 0 and named as DefaultMember, gives late-bound default indexing the same
 * lookup.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file CadPolyLinesOnSurfaceClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("4DFB7CFF-B31A-4FEF-AA85-8F2A40AA9916")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_Item")]
	[ComImport]
	public class CadPolyLinesOnSurfaceClass : ICadPolyLinesOnSurface, CadPolyLinesOnSurface
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPolyLineOnSurface Item (int Num);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPolyLineOnSurface _Item (int Num);
	}

	#endregion
}
