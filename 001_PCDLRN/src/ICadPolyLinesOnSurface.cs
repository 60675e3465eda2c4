/*
 * Declares an integer-indexed dispatch collection of CadPolyLineOnSurface objects. Item at DispId
 * 4 and the default-value member _Item at DispId 0 take the same index Num and return the same
 * type.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [DefaultMember("_Item"), ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("66A57E07-3E65-4855-86A9-5C09D402F3B8")]
    public interface ICadPolyLinesOnSurface
    {
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPolyLineOnSurface Item(int Num);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPolyLineOnSurface _Item(int Num);
    }
}
