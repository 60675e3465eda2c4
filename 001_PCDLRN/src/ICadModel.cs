/*
 * Declares a late-bound dispatch interface to the CAD model. It covers highlighting elements by
 * name, slicing the model or a CAD collection with a plane into poly lines, ScaleToFit for a
 * command, and projecting a point onto the geometry or intersecting it with a line or plane. The
 * projection and intersection calls return an ENUM_CAD_RESULT and deliver the point, the vector
 * and a CadHandle through output parameters. GetEmptyCadHandle is the only member that hands out a
 * CadHandle.
 */
namespace PCDLRN
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("708019DD-9211-40D6-AA5B-AACC08814146")]
    public interface ICadModel
    {
        /// <summary>
        /// Highlight and unhighlight take the element name as a BSTR plus an All flag, and report
        /// only a bool.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool HighlightElement([MarshalAs(UnmanagedType.BStr)] string Name, bool All);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool UnHighlightElement([MarshalAs(UnmanagedType.BStr)] string Name, bool All);
        /// <summary>
        /// The slice plane is given as an anchor point and a vector I, J, K in separate doubles,
        /// with Tolerance last. CadCollectionSlice at DispId 4 adds a leading CADType and otherwise
        /// keeps the same order.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPolyLinesOnSurface CADSlice(double PlaneAnchorX, double PlaneAnchorY, double PlaneAnchorZ, double PlaneVectorI, double PlaneVectorJ, double PlaneVectorK, double Tolerance);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPolyLinesOnSurface CadCollectionSlice(ENUM_CAD_COLLECTIONS CADType, double PlaneAnchorX, double PlaneAnchorY, double PlaneAnchorZ, double PlaneVectorI, double PlaneVectorJ, double PlaneVectorK, double Tolerance);
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool ScaleToFit([MarshalAs(UnmanagedType.Interface)] Command Command);
        /// <summary>
        /// The out doubles need no initial value. pCadHandle is passed by value with an Out
        /// attribute, so the caller must supply an existing CadHandle, for example one from
        /// GetEmptyCadHandle. Any result has to come back inside that object, because the reference
        /// itself cannot be replaced.
        /// </summary>
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        ENUM_CAD_RESULT CADProjectPoint([In] double pointX, [In] double pointY, [In] double pointZ, [In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, [In] ENUM_CAD_VECTOR_OPTION vectorOption, [In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, out double pProjectPointX, out double pProjectPointY, out double pProjectPointZ, out double pProjectVectorI, out double pProjectVectorJ, out double pProjectVectorK, [MarshalAs(UnmanagedType.Interface), Out] CadHandle pCadHandle);
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadHandle GetEmptyCadHandle();
        /// <summary>
        /// CADIntersectLine takes a point and a direction for the line and adds lineIntersectFlags
        /// after the three options. CADIntersectPlane at DispId 10 has the same layout without that
        /// flag.
        /// </summary>
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        ENUM_CAD_RESULT CADIntersectLine([In] double linePointX, [In] double linePointY, [In] double linePointZ, [In] double lineVectorI, [In] double lineVectorJ, [In] double lineVectorK, [In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, [In] ENUM_CAD_VECTOR_OPTION vectorOption, [In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, [In] ENUM_CAD_LINE_INTERSECT_FLAGS lineIntersectFlags, out double pIntersectPointX, out double pIntersectPointY, out double pIntersectPointZ, out double pIntersectVectorI, out double pIntersectVectorJ, out double pIntersectVectorK, [Out, MarshalAs(UnmanagedType.Interface)] CadHandle pCadHandle);
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        ENUM_CAD_RESULT CADIntersectPlane([In] double planePointX, [In] double planePointY, [In] double planePointZ, [In] double PlaneVectorI, [In] double PlaneVectorJ, [In] double PlaneVectorK, [In] ENUM_CAD_GEOMETRY_FILTER_FLAGS geometryFilterFlags, [In] ENUM_CAD_VECTOR_OPTION vectorOption, [In] ENUM_CAD_SURFACE_BOUNDARY_OPTION surfaceBoundaryOption, out double pIntersectPointX, out double pIntersectPointY, out double pIntersectPointZ, out double pIntersectVectorI, out double pIntersectVectorJ, out double pIntersectVectorK, [MarshalAs(UnmanagedType.Interface), Out] CadHandle pCadHandle);
    }
}
