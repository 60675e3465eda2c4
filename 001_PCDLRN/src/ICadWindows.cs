namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, DefaultMember("_Item"), InterfaceType((short) 2), TypeLibType((short) 0x1000), Guid("01F079F4-0209-11D2-A88A-482A06000000")]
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
