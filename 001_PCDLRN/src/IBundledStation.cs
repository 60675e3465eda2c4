/*
 * Declares a dispatch interface whose one shown member, SetActive at DispId 9, takes no arguments
 * and returns a bool.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), DefaultMember("_ID"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("163B287B-7A93-4922-942A-33B6369E5436")]
    public interface IBundledStation
    {
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool SetActive();
    }
}
