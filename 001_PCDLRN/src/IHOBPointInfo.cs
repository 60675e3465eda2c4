/*
 * Declares a COM dual interface that the runtime's interop layer forwards to a native object. It
 * covers per-index point settings: a visibility query and a hide-leader value that can be read and
 * written. All three methods take the same i_nIndex parameter and return an int, not a bool.
 */
namespace PCDLRN {
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("80328CB9-F862-45DE-B655-C0654B349D10")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IHOBPointInfo {

        /// <summary>
        /// Returns an int; nothing in the signature limits the value to 0 or 1.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int IsVisible(int i_nIndex);

        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int GetHideLeader(int i_nIndex);

        /// <summary>
        /// Writes i_bNewValue for i_nIndex, the same index that GetHideLeader reads. Because of
        /// PreserveSig, the int returned is the native return value as written.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int SetHideLeader(int i_nIndex, int i_bNewValue);
    }
}
