/*
 * Declares a COM dual interface to a dialog object with a single call, Calibrate, at DispId 11,
 * which takes no arguments and returns an int.
 */
namespace PCDLRN {
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("112BE1A4-C99B-11D5-ACCD-004005A2DBB9")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IMasterSlaveDialog {
        
        /// <summary>
        /// Under PreserveSig the int is returned as the native value, and this interface does not
        /// define what it means.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int Calibrate();
    }
}
