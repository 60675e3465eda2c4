/*
 * Declares a COM dual interface to an indexed list that yields HOBPointInfo objects and a string
 * ID. Item and ID both take an i_nIndex, so a caller walks one index range and reads both members
 * with the same value.
 */
namespace PCDLRN {
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("C838CEFB-9F7A-40CC-96FB-328778919190")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IHOBPointInfoList {

        /// <summary>
        /// Returns the element as a COM interface pointer that the runtime wraps as HOBPointInfo.
        /// Unlike the object-typed results in the label-controls collection, it is not marshaled
        /// through IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        HOBPointInfo Item(int i_nIndex);

        /// <summary>
        /// The BSTR is copied into a managed string on return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ID(int i_nIndex);
    }
}
