/*
 * Declares the dispatch-only COM interface for a single color entry, through which the entry is
 * removed, its pending edits are committed or rolled back, and its pair of 64-bit identifying
 * values is read back.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("520416B6-026F-45AD-B4F7-4FD732E58CA2"), ComImport, DefaultMember("_Standard"), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IColor
    {
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void Remove();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(11)]
        void SaveChanges();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(12)]
        void DiscardChanges();
        /// <summary>
        /// Both values come back through ref, so the caller's variables must be assigned before the
        /// call, as C# requires for ref arguments.
        /// </summary>
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void GetType(ref ulong UID1, ref ulong UID2);
    }
}
