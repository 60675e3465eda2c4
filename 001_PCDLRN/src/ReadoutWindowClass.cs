/*
 * Wraps a creatable COM object from which two angles, A and B, are read as doubles for a numbered
 * arm. Each getter is an extern runtime call forwarded to the COM instance, and the class names
 * _Visible as its default member.
 */
namespace PCDLRN
{
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("165236FA-359F-4FF3-8B1F-1E96C193B240")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMemberAttribute("_Visible")]
    public class ReadoutWindowClass : PCDLRN.IReadoutWindow, PCDLRN.ReadoutWindow
    {

        /// <summary>
        /// ArmNumber selects the arm, while its valid range and the angle units come from the COM
        /// object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        public virtual extern double GetAAngle(int ArmNumber);
        
        /// <summary>
        /// Same form as GetAAngle, for the B angle at dispatch id 38.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        public virtual extern double GetBAngle(int ArmNumber);
    }
}
