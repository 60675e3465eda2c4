/*
 * Wraps a creatable COM object that starts a numbered task and removes a hit. BeginTask hands back
 * a QuickStartTask, and the task's steps are then walked through that object rather than through
 * this class.
 */
namespace PCDLRN
{
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F47F0C00-9111-11DB-9159-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class QuickStartClass : PCDLRN.IQuickStart, PCDLRN.QuickStart
    {

        /// <summary>
        /// TaskNum is passed straight through as an int, and which numbers are valid is up to the
        /// COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.QuickStartTask BeginTask(int TaskNum);
        
        /// <summary>
        /// Takes no arguments and returns the COM object's bool result unchanged.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern bool RemoveHit();
    }
}
