/*
 * Declares the late-bound dispatch interface for configuring and building a basic scan. It has
 * paired Set and Get calls for method, boundary, nominal, filter and hit parameters, plus seven
 * PointData objects for the method, indexed boundary and control points, and CreateBasicScan and
 * GenerateScan. All members except GetControlPoint return a bool as their only status, and the Get
 * forms write results back through ref parameters.
 */
namespace PCDLRN
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// DispIds are written partly in hex. 0x12 is 18, and the run continues through 20 and 30,
    /// written in decimal, up to 0x26, which is 38. It then jumps to 0x2b and 0x2c, which are 43
    /// and 44.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("6DD103A4-28C4-11D2-910D-00C04F796327"), ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IBasicScan
    {
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x12)]
        bool SetMethodParams(ENUM_SCAN_INOUT_TYPES bIn, bool bCenteringType, int nCenteringDirection, double dDiameter, double dArcAngle, double dDepth, double dPitch);
        /// <summary>
        /// GetMethodParams mirrors SetMethodParams argument for argument, but through ref. The
        /// caller must pass initialized variables, which the callee may overwrite, and the argument
        /// order must match exactly.
        /// </summary>
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GetMethodParams(ref ENUM_SCAN_INOUT_TYPES bIn, ref bool bCenteringType, ref int nCenteringDirection, ref double dDiameter, ref double dArcAngle, ref double dDepth, ref double dPitch);
        /// <summary>
        /// The boundary getter has DispId 20 and its setter 21, reversing the set-then-get order
        /// used by the method and noms pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(20)]
        bool GetBoundaryConditionParams(ref int nCrossings, ref double dRadius, ref double dHalfAngle);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x15)]
        bool SetBoundaryConditionParams(int nCrossings, double dRadius, double dHalfAngle);
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetNomsParams(double dFindNomsTolerance, double dSurfaceThickness, double dEdgeThickness);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GetNomsParams(ref double dFindNomsTolerance, ref double dSurfaceThickness, ref double dEdgeThickness);
        /// <summary>
        /// The filter setter is 0x18 but its getter is 0x1b, with the hit pair at 0x19 and 0x1a
        /// between them. Both filter calls still share the same six-argument order.
        /// </summary>
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetFilterParams(double dCutAxisLocation, int nAxis, double dMaxIncrement, double dMinIncrement, double dMaxAngle, double dMinAngle);
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetHitParams(int nInitSamples, int nPermSamples, double dSpacer, double dIndent, double dDepth);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GetHitParams(ref int nInitSamples, ref int nPermSamples, ref double dSpacer, ref double dIndent, ref double dDepth);
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GetFilterParams(ref double dCutAxisLocation, ref int nAxis, ref double dMaxIncrement, ref double dMinIncrement, ref double dMaxAngle, ref double dMinAngle);
        /// <summary>
        /// SetParams and GetParams carry six plain ints, and nothing in this declaration restricts
        /// their range.
        /// </summary>
        [DispId(0x1c), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetParams(int Method, int Filter, int OperationMode, int HitType, int NominalMode, int BoundaryCondition);
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GetParams(ref int Method, ref int Filter, ref int OperationMode, ref int HitType, ref int NominalMode, ref int BoundaryCondition);
        /// <summary>
        /// SetMethodPointData takes seven PointData interface pointers. GetMethodPointData at 0x1f
        /// takes the same seven in the same order, by value rather than by ref, so the caller
        /// supplies the objects and cannot receive new references back through them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(30)]
        bool SetMethodPointData([MarshalAs(UnmanagedType.Interface)] PointData MethodStart, [MarshalAs(UnmanagedType.Interface)] PointData MethodEnd, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodEndTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitDir, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTopSurf, [MarshalAs(UnmanagedType.Interface)] PointData MethodCutPlane);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x1f)]
        bool GetMethodPointData([MarshalAs(UnmanagedType.Interface)] PointData MethodStart, [MarshalAs(UnmanagedType.Interface)] PointData MethodEnd, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodEndTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitDir, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTopSurf, [MarshalAs(UnmanagedType.Interface)] PointData MethodCutPlane);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x20)]
        bool CreateBasicScan();
        /// <summary>
        /// Boundary points are read and written by index, with X, Y and Z as doubles; the getter
        /// returns the coordinates through ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x21)]
        bool GetBoundaryPoint(int index, ref double X, ref double Y, ref double Z);
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetBoundaryPoint(int index, double X, double Y, double Z);
        /// <summary>
        /// AddControlPoint takes no index, while get, set and remove select a control point by
        /// index. GetControlPoint is the only member that returns an object instead of a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x23)]
        bool AddControlPoint([MarshalAs(UnmanagedType.Interface)] ControlPoint ControlPoint);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x24)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ControlPoint GetControlPoint(int index);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x25)]
        bool SetControlPoint(int index, [MarshalAs(UnmanagedType.Interface)] ControlPoint ControlPoint);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x26)]
        bool RemoveControlPoint(int index);
        /// <summary>
        /// GetHitTValue writes a single double through ref for the hit at the given index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x2b)]
        bool GetHitTValue(int index, ref double T);
        /// <summary>
        /// GenerateScan, like CreateBasicScan, takes no arguments and returns only a bool.
        /// </summary>
        [DispId(0x2c), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool GenerateScan();
    }
}
