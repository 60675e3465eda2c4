/*
 * Wraps a creatable COM basic-scan object, and every member forwards through the runtime to the
 * native object identified by the class GUID. None of the members has a managed body. A caller
 * sets up a scan with paired Set/Get calls for method, boundary-condition, nominal, filter, hit
 * and top-level parameters, plus point data, indexed boundary points and indexed control points.
 * It then calls CreateBasicScan or GenerateScan. Most calls report status as a bool rather than
 * throwing, so callers need to check it. The ref getters overwrite the variables the caller passes
 * in.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace PCDLRN
{
	#region Imports from file BasicScanClass.tlh

	/// <summary>
	/// FCanCreate together with ComImport and this Guid lets "new BasicScanClass()" create the COM
	/// object by its class ID. ClassInterfaceType.None means the runtime adds no class interface,
	/// so members are reached through IBasicScan and BasicScan.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("6DD103A6-28C4-11D2-910D-00C04F796327")]
	[ClassInterface(ClassInterfaceType.None)]
	[ComImport]
	public class BasicScanClass : IBasicScan, BasicScan
	{
		/// <summary>
		/// Every method in this class carries these MethodImpl flags. InternalCall with a Runtime
		/// code type means the CLR supplies the body and routes the call to the COM object.
		/// PreserveSig keeps the signature exactly as declared, so the bool seen here is the call's
		/// return value. DispId fixes the dispatch ID used for late-bound calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(18)]
		public virtual extern bool SetMethodParams (ENUM_SCAN_INOUT_TYPES bIn, bool bCenteringType, int nCenteringDirection, double dDiameter, double dArcAngle, double dDepth, double dPitch);
		/// <summary>
		/// Reads back the same seven values SetMethodParams takes, in the same order, through ref
		/// parameters.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(19)]
		public virtual extern bool GetMethodParams (ref ENUM_SCAN_INOUT_TYPES bIn, ref bool bCenteringType, ref int nCenteringDirection, ref double dDiameter, ref double dArcAngle, ref double dDepth, ref double dPitch);
		/// <summary>
		/// Takes crossings, radius and half-angle in the same order as SetBoundaryConditionParams
		/// just below, so one set of variables can be passed to both.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(20)]
		public virtual extern bool GetBoundaryConditionParams (ref int nCrossings, ref double dRadius, ref double dHalfAngle);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(21)]
		public virtual extern bool SetBoundaryConditionParams (int nCrossings, double dRadius, double dHalfAngle);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(22)]
		public virtual extern bool SetNomsParams (double dFindNomsTolerance, double dSurfaceThickness, double dEdgeThickness);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(23)]
		public virtual extern bool GetNomsParams (ref double dFindNomsTolerance, ref double dSurfaceThickness, ref double dEdgeThickness);
		/// <summary>
		/// GetFilterParams, further down at DispId 27, returns these six values in the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(24)]
		public virtual extern bool SetFilterParams (double dCutAxisLocation, int nAxis, double dMaxIncrement, double dMinIncrement, double dMaxAngle, double dMinAngle);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(25)]
		public virtual extern bool SetHitParams (int nInitSamples, int nPermSamples, double dSpacer, double dIndent, double dDepth);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(26)]
		public virtual extern bool GetHitParams (ref int nInitSamples, ref int nPermSamples, ref double dSpacer, ref double dIndent, ref double dDepth);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(27)]
		public virtual extern bool GetFilterParams (ref double dCutAxisLocation, ref int nAxis, ref double dMaxIncrement, ref double dMinIncrement, ref double dMaxAngle, ref double dMinAngle);
		/// <summary>
		/// The six selectors are plain ints rather than enums, so the compiler checks none of their
		/// values. GetParams returns them in the same order.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(28)]
		public virtual extern bool SetParams (int Method, int Filter, int OperationMode, int HitType, int NominalMode, int BoundaryCondition);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(29)]
		public virtual extern bool GetParams (ref int Method, ref int Filter, ref int OperationMode, ref int HitType, ref int NominalMode, ref int BoundaryCondition);
		/// <summary>
		/// All seven PointData arguments are marshalled as COM interface pointers, not copied
		/// structures.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(30)]
		public virtual extern bool SetMethodPointData ([MarshalAs(UnmanagedType.Interface)] PointData MethodStart, [MarshalAs(UnmanagedType.Interface)] PointData MethodEnd, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodEndTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitDir, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTopSurf, [MarshalAs(UnmanagedType.Interface)] PointData MethodCutPlane);
		/// <summary>
		/// Unlike the other getters, these PointData arguments are by value, not ref. Results can
		/// only reach the caller through the objects it passes in, so those objects have to exist
		/// before the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(31)]
		public virtual extern bool GetMethodPointData ([MarshalAs(UnmanagedType.Interface)] PointData MethodStart, [MarshalAs(UnmanagedType.Interface)] PointData MethodEnd, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodEndTouch, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitDir, [MarshalAs(UnmanagedType.Interface)] PointData MethodInitTopSurf, [MarshalAs(UnmanagedType.Interface)] PointData MethodCutPlane);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(32)]
		public virtual extern bool CreateBasicScan ();
		/// <summary>
		/// Boundary points are addressed by integer index, and the coordinates come back through
		/// three ref doubles. SetBoundaryPoint below uses the same index.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(33)]
		public virtual extern bool GetBoundaryPoint (int index, ref double X, ref double Y, ref double Z);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(34)]
		public virtual extern bool SetBoundaryPoint (int index, double X, double Y, double Z);
		/// <summary>
		/// GetControlPoint, SetControlPoint and RemoveControlPoint below all address control points
		/// by integer index.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(35)]
		public virtual extern bool AddControlPoint ([MarshalAs(UnmanagedType.Interface)] ControlPoint ControlPoint);
		/// <summary>
		/// Returns the control point interface directly instead of a bool status, so there is no
		/// success flag to check here.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(36)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern ControlPoint GetControlPoint (int index);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(37)]
		public virtual extern bool SetControlPoint (int index, [MarshalAs(UnmanagedType.Interface)] ControlPoint ControlPoint);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(38)]
		public virtual extern bool RemoveControlPoint (int index);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(43)]
		public virtual extern bool GetHitTValue (int index, ref double T);
		/// <summary>
		/// Takes no arguments, so it works only from whatever the earlier Set and Add calls stored
		/// on the native object.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(44)]
		public virtual extern bool GenerateScan ();
	}

	#endregion
}
