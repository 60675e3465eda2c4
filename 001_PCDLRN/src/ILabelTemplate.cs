/*
 * Declares a COM dual interface to a label template with members that save it and then close it.
 * Save and SaveAs report success as a bool, while Close reports nothing.
 */
namespace PCDLRN {
    using System.Reflection;
    
    
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Reflection.DefaultMemberAttribute("_Name")]
    [System.Runtime.InteropServices.GuidAttribute("FC615129-17F1-4118-879C-B6DC39182860")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ILabelTemplate {
        
        /// <summary>
        /// Takes no filename; SaveAs is the member that supplies one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool Save();
        
        /// <summary>
        /// The filename crosses as a BSTR. Because PreserveSig keeps the runtime from raising an
        /// exception, a false result is the only failure signal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool SaveAs([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// Returns no status, so a caller that needs to know whether the template was saved must
        /// check Save or SaveAs before calling this.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Close();
    }
}
