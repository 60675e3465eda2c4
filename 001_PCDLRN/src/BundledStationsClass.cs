/*
 * Wraps a creatable COM collection of bundled stations. Add returns a new station interface,
 * Remove returns a bool status, and Item returns the matching station. Remove and Item take an
 * object marshalled as a VARIANT, so the one argument can carry either a string or a number.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Reflection;

namespace PCDLRN
{
	#region Imports from file BundledStationsClass.tlh

	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[Guid("F80275AB-44F6-496E-8E3D-93A538E3921E")]
	[ClassInterface(ClassInterfaceType.None)]
	[DefaultMember("_Item")]
	[ComImport]
	public class BundledStationsClass : IBundledStations, BundledStations
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(6)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BundledStation Add ();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(7)]
		public virtual extern bool Remove ([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(8)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BundledStation Item ([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
		/// <summary>
		/// DispId 0 is the standard dispatch ID for a default member, and DefaultMember names
		/// _Item. Late-bound indexing therefore reaches this lookup, which takes the same argument
		/// as Item.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[DispId(0)]
		[return: MarshalAs(UnmanagedType.Interface)]
		public virtual extern BundledStation _Item ([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
	}

	#endregion
}
