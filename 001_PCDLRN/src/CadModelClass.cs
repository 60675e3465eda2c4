/*
 * Wraps a creatable COM CAD model, and each call is forwarded by the runtime to the native object.
 * Callers can highlight or unhighlight named elements, slice the whole model or one CAD collection
 * with a plane, and scale the view to a command. They can also project a point onto the model or
 * intersect a line or plane with it. The three geometric queries return an ENUM_CAD_RESULT and
 * write a point plus a vector through out doubles. Their CadHandle argument is passed by value, so
 * the caller supplies an existing handle, for example one from GetEmptyCadHandle.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PCDLRN
{
	#region Imports from file CadModelClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("98A4E4AB-7F12-42DA-B4CE-3FA85A2E62C0")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class CadModelClass : ICadModel, CadModel
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(1)]
		public virtual extern bool HighlightElement ([MarshalAs(UnmanagedType.BStr)] string Name, bool All);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(2)]
		public virtual extern bool UnHighlightElement ([MarshalAs(UnmanagedType.BStr)] string Name, bool All);
		/// <summary>
		/// The plane is given as an anchor point X,Y,Z and a vector I,J,K. For example, a plane at
		/// Z = 10 with vector (0,0,1) is passed as 0,0,10,0,0,1 followed by the tolerance. The
		/// result is a polyline collection interface rather than a status.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(3)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPolyLinesOnSurface CADSlice (double PlaneAnchorX, double PlaneAnchorY, double PlaneAnchorZ, double PlaneVectorI, double PlaneVectorJ, double PlaneVectorK, double Tolerance);
		/// <summary>
		/// Takes the same plane and tolerance as CADSlice, with a leading ENUM_CAD_COLLECTIONS
		/// value that picks which collection is sliced.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(4)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadPolyLinesOnSurface CadCollectionSlice (ENUM_CAD_COLLECTIONS CADType, double PlaneAnchorX, double PlaneAnchorY, double PlaneAnchorZ, double PlaneVectorI, double PlaneVectorJ, double PlaneVectorK, double Tolerance);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(6)]
		public virtual extern bool ScaleToFit ([MarshalAs(UnmanagedType.Interface)] Command Command);
		/// <summary>
		/// The six out doubles receive the projected point and its vector. Being out rather than
		/// ref, they need no starting values. Success or failure comes back only in the returned
		/// ENUM_CAD_RESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(7)]
		public virtual extern ENUM_CAD_RESULT CADProjectPoint (
			[In] double pointX, 
			[In] double pointY, 
			[In] double pointZ, 
			[In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, 
			[In] ENUM_CAD_VECTOR_OPTION vectorOption, 
			[In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, 
			out double pProjectPointX, 
			out double pProjectPointY, 
			out double pProjectPointZ, 
			out double pProjectVectorI, 
			out double pProjectVectorJ, 
			out double pProjectVectorK, 
			[Out, MarshalAs(UnmanagedType.Interface)] CadHandle pCadHandle);
	
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(8)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern CadHandle GetEmptyCadHandle ();
		/// <summary>
		/// Takes the same three filter, vector and boundary options as CADProjectPoint, plus
		/// ENUM_CAD_LINE_INTERSECT_FLAGS. The line is given as a point and a direction vector.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(9)]
		public virtual extern ENUM_CAD_RESULT CADIntersectLine (
			[In] double linePointX, 
			[In] double linePointY, 
			[In] double linePointZ, 
			[In] double lineVectorI, 
			[In] double lineVectorJ, 
			[In] double lineVectorK, 
			[In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, 
			[In] ENUM_CAD_VECTOR_OPTION vectorOption, 
			[In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, 
			[In] ENUM_CAD_LINE_INTERSECT_FLAGS lineIntersectFlags, 
			out double pIntersectPointX, 
			out double pIntersectPointY, 
			out double pIntersectPointZ, 
			out double pIntersectVectorI, 
			out double pIntersectVectorJ, 
			out double pIntersectVectorK, 
			[Out, MarshalAs(UnmanagedType.Interface)] CadHandle pCadHandle);
		/// <summary>
		/// Takes the same option set as CADProjectPoint but no line-intersect flags. The plane is
		/// given as a point and a vector.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(10)]
		public virtual extern ENUM_CAD_RESULT CADIntersectPlane (
			[In] double planePointX, 
			[In] double planePointY, 
			[In] double planePointZ, 
			[In] double PlaneVectorI, 
			[In] double PlaneVectorJ, 
			[In] double PlaneVectorK, 
			[In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, 
			[In] ENUM_CAD_VECTOR_OPTION vectorOption, 
			[In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, 
			out double pIntersectPointX, 
			out double pIntersectPointY,
			out double pIntersectPointZ,
			out double pIntersectVectorI,
			out double pIntersectVectorJ,
			out double pIntersectVectorK,
			[Out, MarshalAs(UnmanagedType.Interface)] CadHandle pCadHandle);

	}

	#endregion
}
