/*
 * Declares a late-bound collection of bundled stations with Add, Remove and lookup, where a
 * station is selected by a VARIANT argument.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [DefaultMember("_Item"), Guid("1A0EA100-B0A0-4F0F-9A57-7316B2692FF8"), ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IBundledStations
    {
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        BundledStation Add();
        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT, so either a string or a boxed
        /// number can be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(7)]
        bool Remove([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(8)]
        [return: MarshalAs(UnmanagedType.Interface)]
        BundledStation Item([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
        /// <summary>
        /// _Item sits at DispId 0, the dispatch default-value member, and takes the same VARIANT
        /// argument and returns the same type as Item at DispId 8.
        /// </summary>
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        BundledStation _Item([MarshalAs(UnmanagedType.Struct)] object StringOrNumber);
    }
}
