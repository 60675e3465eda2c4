/*
 * Declares a dispatch interface for a CAD window whose shown member, Print at DispId 8, takes a
 * print option and a DrawRulers flag and returns a bool.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, DefaultMember("_Visible"), Guid("01F079F1-0209-11D2-A88A-482A06000000"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface ICadWindow
    {
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        bool Print(ENUM_CADPRINTOPTIONS Option, bool DrawRulers);
    }
}
