/*
 * Declares the dispatch-only COM interface for a color collection whose entries are addressed by a
 * pair of 64-bit values. Entries are added or looked up as Color objects and queried through int
 * results. Pending edits are committed or discarded as a batch, and a color table is built and
 * then read by an int index.
 */
namespace PCDLRN
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("5B072B9E-E710-4D7A-9281-762E6DE2915E"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), ComImport]
    public interface IColors
    {
        /// <summary>
        /// Interface marshaling on the return means Add and Item hand back a runtime-callable
        /// wrapper over the COM color object, not a managed copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(9)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Color Add(ulong UID1, ulong UID2);
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Color Item(ulong UID1, ulong UID2);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        int IsAllowed(ulong UID1, ulong UID2);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(12)]
        int UsedColor(ulong UID1, ulong UID2);
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(13)]
        void SaveChanges();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(14)]
        void DiscardChanges();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
        void BuildColortable();
        [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig), DispId(0x10)]
        int GetColorTableColor(int colorIndex);
    }
}
