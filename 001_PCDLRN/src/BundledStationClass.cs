/*
 * Wraps a creatable COM bundled-station object. Its single declared member, SetActive, is
 * forwarded by the runtime to the native object and returns a bool status. DefaultMember names _ID
 * for late-bound default access.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file BundledStationClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("DD73A98E-1C0C-4569-BE8E-C44AA5DC4014")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_ID")]
	[ComImport]
	public class BundledStationClass : IBundledStation, BundledStation
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(9)]
		public virtual extern bool SetActive ();
	}

	#endregion
}
