/*
 * Declares a COM dual collection interface over controls. Its Item, Add and _Item members return
 * plain IDispatch objects rather than typed interfaces, so callers must cast the result or bind to
 * it late. Entries are looked up and removed by a VARIANT key, and new ones are created from an
 * ENUM_REPORT_TEMPLATE_OBJECTS kind and a rectangle.
 */
namespace PCDLRN {
    using System.Reflection;
    
    
    /// <summary>
    /// DefaultMember names _Item, which also carries DispId 0, the standard DISPID_VALUE that
    /// late-bound clients invoke when they use the collection itself as a value.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Reflection.DefaultMemberAttribute("_Item")]
    [System.Runtime.InteropServices.GuidAttribute("FD022274-F973-4EFE-B501-820DE68643BB")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface ILabelControls {
        
        /// <summary>
        /// UnmanagedType.Struct marshals the object argument as a VARIANT, so whatever is passed
        /// must be convertible to one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object Item([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
        
        /// <summary>
        /// The four ints are taken as Left, Top, Right, Bottom edges, not as left, top, width,
        /// height. The new control comes back as an IDispatch object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object Add(ENUM_REPORT_TEMPLATE_OBJECTS ObjectType, int Left, int Top, int Right, int Bottom);
        
        /// <summary>
        /// Uses the same VARIANT key as Item but answers with an int, not a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        int Remove([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
        
        /// <summary>
        /// Has the same argument and return marshaling as Item but sits at DispId 0, which makes it
        /// the default member for late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object _Item([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
    }
}
