/*
 * Declares a dispatch collection of CAD windows looked up by a string ID passed as a BSTR. The
 * lookup goes through Item at DispId 5 or the default-value member _Item at DispId 0, both taking
 * the same key.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, DefaultMember("_Item"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("01F079F4-0209-11D2-A88A-482A06000000")]
    public interface ICadWindows
    {
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadWindow Item([MarshalAs(UnmanagedType.BStr)] string ID);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CadWindow _Item([MarshalAs(UnmanagedType.BStr)] string ID);
    }
}
