/*
 * Wraps a creatable COM collection of Command objects looked up by an int. The
 * DefaultMemberAttribute names _Item, so default or late-bound access without a member name
 * resolves to it, while Item is the named accessor at dispatch id 3.
 */
namespace PCDLRN
{
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("31C43120-C066-11DB-9E5E-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Reflection.DefaultMemberAttribute("_Item")]
    public class QuickStartAddedCommandsClass : PCDLRN.IQuickStartAddedCommands, PCDLRN.QuickStartAddedCommands
    {

        /// <summary>
        /// Item and _Item both take an int position and return a Command interface. The range and
        /// base of Num are decided by the COM object and are not checked here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.Command Item(int Num);
        
        /// <summary>
        /// Dispatch id 0 is the COM value id, which matches the class's DefaultMemberAttribute so
        /// that default access lands here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual extern PCDLRN.Command _Item(int Num);
    }
}
