/*
 * Declares a COM dual collection interface that returns Machine references looked up by a VARIANT
 * key, either through Item at DispId 5 or through _Item at DispId 0.
 */
namespace PCDLRN {
    using System.Reflection;
    
    
    /// <summary>
    /// DefaultMember and DispId 0 both point at _Item, so late-bound clients reach it when they use
    /// the collection as a value.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Reflection.DefaultMemberAttribute("_Item")]
    [System.Runtime.InteropServices.GuidAttribute("72555407-EC03-11D1-94C4-0060084043B5")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IMachines {
        
        /// <summary>
        /// NameorNum is marshaled as a VARIANT. The result comes back as a COM interface pointer
        /// wrapped as Machine, so no cast is needed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Machine Item([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
        
        /// <summary>
        /// Has the same signature as Item and is kept at DispId 0 for default-member access.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Machine _Item([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
    }
}
