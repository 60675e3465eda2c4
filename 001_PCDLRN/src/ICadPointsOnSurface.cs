/*
 * Declares an integer-indexed dispatch collection of CadPointOnSurface objects. Item at DispId 4
 * and the default-value member _Item at DispId 0 take the same index Num and return the same type.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("584D132E-E21E-4415-A698-3BBE30E891BD"), ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable), DefaultMember("_Item")]
    public interface ICadPointsOnSurface
    {
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPointOnSurface Item(int Num);
        [DispId(0), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadPointOnSurface _Item(int Num);
    }
}
