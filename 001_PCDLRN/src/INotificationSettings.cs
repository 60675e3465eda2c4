/*
 * Declares a COM dual interface to a notification-settings object with one member, ResetDevice, at
 * DispId 2.
 */
namespace PCDLRN {
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("AE84B3BC-577F-4FE9-BD35-8011A2C7C29D")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface INotificationSettings {
        
        /// <summary>
        /// Takes no arguments and returns nothing, so a caller gets no status back. Under
        /// PreserveSig a failing HRESULT is not raised as an exception either.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ResetDevice();
    }
}
