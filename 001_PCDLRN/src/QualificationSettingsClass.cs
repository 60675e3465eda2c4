/*
 * Wraps a creatable COM class that exposes a tool object through a get and set pair. Both methods
 * are extern runtime calls, so the runtime forwards each one to the COM instance identified by the
 * GUID, with no managed logic in between.
 */
namespace PCDLRN
{
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("DBEFFD91-8633-11D3-8B56-00C04F796352")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class QualificationSettingsClass : PCDLRN.IQualificationSettings, PCDLRN.QualificationSettings
    {

        /// <summary>
        /// Dispatch id 22 lets late-bound callers reach this getter, and the result comes back as a
        /// COM interface pointer wrapped as a tool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.tool GetTool();
        
        /// <summary>
        /// The tool argument is passed as an interface pointer, and the bool result is whatever the
        /// COM object returns, with no managed check added.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        public virtual extern bool SetTool([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] PCDLRN.tool tool);
    }
}
