namespace PCDLRN {
    
    
    /// <summary>
    ///Abstract asssembly wrapper for COM class: IPCDMessageBox.
    ///</summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("CF83D545-575C-41F5-A663-DB7EFD5C942C")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IPCDMessageBox {
        
        #region Methods
        /// <summary>
        ///Native declaration for method 'HasButton'.
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool HasButton(PCDLRN.ENUM_BUTTON_TYPE ButtonType) ;
        
        /// <summary>
        ///Native declaration for method 'PressButton'.
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        PCDLRN.ENUM_PRESS_BUTTON_RESULTS PressButton(PCDLRN.ENUM_BUTTON_TYPE ButtonType) ;
        
        /// <summary>
        ///Native declaration for method 'PressShutDownButton'.
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        PCDLRN.ENUM_PRESS_BUTTON_RESULTS PressShutDownButton() ;
        #endregion
    }
}
