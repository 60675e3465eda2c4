/*
 * Wraps a creatable COM collection of QuickStartStep objects addressed by an int. _Item is both
 * the default member and dispatch id 0, so default or late-bound access without a member name goes
 * to it, while Item is the named accessor at dispatch id 3.
 */
namespace PCDLRN
{
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("96469740-9A88-11DB-BB77-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMemberAttribute("_Item")]
    public class QuickStartStepsClass : PCDLRN.IQuickStartSteps, PCDLRN.QuickStartSteps
    {

        /// <summary>
        /// Returns the step at position Num as a QuickStartStep interface, and whether Num starts
        /// at 0 or 1 is set by the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.QuickStartStep Item(int Num);
        
        /// <summary>
        /// Dispatch id 0 matches the class's DefaultMemberAttribute, so default access resolves to
        /// this method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.QuickStartStep _Item(int Num);
    }
}
