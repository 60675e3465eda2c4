/*
 * Declares late-bound COM dispatch interfaces for application notifications, a warning setting, a
 * resizable array of doubles and a set of integer index ranges, plus one delegate type per
 * notification. Each member is reached through IDispatch by its DispId, so those numbers, not the
 * declaration order, decide which host member is bound. The notification methods all return void
 * and receive host objects such as a part program, a command or a dialog. Each delegate repeats
 * the parameter list of one of them, so a single handler can be written for one notification.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// The Guid is the interface identifier the COM side matches on. ComImport with
    /// InterfaceIsIDispatch means the runtime supplies the calls and routes each one through
    /// IDispatch using its DispId, so changing a Guid or a DispId breaks the binding even if the
    /// method name stays the same. DispIds here run from 1 to 23 without gaps.
    /// </summary>
    [Guid("bb208e07-c78f-11d3-91b7-00c04f796327")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IApplicationEvents
    {
        
        /// <summary>
        /// Takes the part program and the command as COM interface pointers. OnObjectExecuted at
        /// DispId 2 has the identical parameter list, and the Arm-taking forms at DispIds 13 and 14
        /// extend both with a third argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void OnObjectAboutToExecute(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.Interface)] Command Cmmd);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        void OnObjectExecuted(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.Interface)] Command Cmmd);
        
        /// <summary>
        /// OnStartExecution takes only the part program, while OnEndExecution at DispId 4 adds
        /// TerminationType, marshalled as a 32-bit signed integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        void OnStartExecution(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        void OnEndExecution(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.I4)] int TerminationType);
        
        /// <summary>
        /// Uses the same part program and command pair as DispIds 1 and 2, but under DispId 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        void OnAddObject(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.Interface)] Command Command);
        
        /// <summary>
        /// DispIds 6, 7 and 8 share one shape: a single part program interface pointer and no
        /// return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        void OnOpenPartProgram(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(7)]
        void OnClosePartProgram(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(8)]
        void OnSavePartProgram(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        /// <summary>
        /// The message arrives as a BSTR and is marshalled to a managed string. This is the only
        /// notification here without a host object argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(9)]
        void OnUpdateStatusMessage(
            [MarshalAs(UnmanagedType.BStr)] string Msg);
        
        /// <summary>
        /// All arguments are input-only. hWnd is a plain 32-bit int, and the four button ids plus
        /// DefaultBtn are separate ints in a fixed order. Dispatch arguments are positional, so a
        /// sink must keep this exact sequence for them to line up.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(10)]
        void OnOpenRemotePanelDialog(
            [In(), MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [In()] int DialogId, 
            [In()] int hWnd, 
            [In(), MarshalAs(UnmanagedType.BStr)] string Message, 
            [In()] int BtnId1, 
            [In()] int BtnId2, 
            [In()] int BtnId3, 
            [In()] int BtnId4, 
            [In()] int DefaultBtn);
        
        /// <summary>
        /// DispIds 11 and 12 take only the part program, like the open, close and save
        /// notifications.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        void OnConnectSlave(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        void OnDisconnectSlave(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
        
        /// <summary>
        /// Same as DispIds 1 and 2 with an extra 32-bit Arm argument. These have their own DispIds,
        /// 13 and 14, so they are separate members from the two-argument forms rather than
        /// overloads of them.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        void OnObjectAboutToExecute2(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.Interface)] Command Cmmd, 
            [MarshalAs(UnmanagedType.I4)] int Arm);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(14)]
        void OnObjectExecuted2(
            [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [MarshalAs(UnmanagedType.Interface)] Command Cmmd, 
            [MarshalAs(UnmanagedType.I4)] int Arm);
        
        /// <summary>
        /// Identical to DispId 10 except for a fifth button id, BtnId5, inserted before DefaultBtn.
        /// Any code mapping positions between the two forms has to move DefaultBtn from the ninth
        /// argument to the tenth.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        void OnOpenRemotePanelDialog2(
            [In(), MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [In()] int DialogId, 
            [In()] int hWnd, 
            [In(), MarshalAs(UnmanagedType.BStr)] string Message, 
            [In()] int BtnId1, 
            [In()] int BtnId2, 
            [In()] int BtnId3, 
            [In()] int BtnId4, 
            [In()] int BtnId5, 
            [In()] int DefaultBtn);
        
        /// <summary>
        /// Shares DialogId and Message with the open-dialog notifications. In place of the button
        /// list, it takes the closed window handle and PushedBtnID.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(16)]
        void OnCloseRemotePanelDialog(
            [In(), MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
            [In()] int DialogId, 
            [In()] int hClosedWnd, 
            [In(), MarshalAs(UnmanagedType.BStr)] string Message, 
            [In()] int PushedBtnID);
        
        /// <summary>
        /// Open and close for a PCDMessageBox object at DispIds 17 and 18; only the close form
        /// carries PushedBtnID.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(17)]
        void OnPCDMessageBoxOpen(
            [In(), MarshalAs(UnmanagedType.Interface)] PCDMessageBox PCDMessageBox);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(18)]
        void OnPCDMessageBoxClose(
            [In(), MarshalAs(UnmanagedType.Interface)] PCDMessageBox PCDMessageBox, 
            [In()] int PushedBtnID);
        
        /// <summary>
        /// DispIds 19 and 20 pass the ExecutionWindow object, and unlike the dialog notifications
        /// their parameters carry no In attribute.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(19)]
        void OnOpenExecutionDialog(
            [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(20)]
        void OnCloseExecutionDialog(
            [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow);
        
        /// <summary>
        /// The comment input dialog pair follows the message box pair at DispIds 17 and 18, with
        /// PushedBtnID only on close.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(21)]
        void OnCommentInputDialogOpen(
            [In(), MarshalAs(UnmanagedType.Interface)] CommentInputDialog CommentInputDialog);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(22)]
        void OnCommentInputDialogClose(
            [In(), MarshalAs(UnmanagedType.Interface)] CommentInputDialog CommentInputDialog, 
            [In()] int PushedBtnID);
        
        /// <summary>
        /// This is the last notification, DispId 23. Its button id has an explicit I4 marshal,
        /// which for an int is the default 32-bit signed form.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(23)]
        void OnExecutionDialogButton(
            [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow, 
            [MarshalAs(UnmanagedType.I4)] int PushedBtnID);
    }
    
    /// <summary>
    /// ComVisible(false) keeps these delegates out of what COM sees. Each one repeats the parameter
    /// list of one IApplicationEvents method, sorted by delegate name rather than by DispId. Some
    /// add In attributes that the matching interface method lacks, for example the
    /// OnExecutionDialogButton handler compared with DispId 23.
    /// </summary>
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnAddObjectEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] [MarshalAs(UnmanagedType.Interface)] Command Command);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnCloseExecutionDialogEventHandler(
        [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnClosePartProgramEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnCloseRemotePanelDialogEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] int DialogId, 
        [In()] int hClosedWnd, 
        [In()] [MarshalAs(UnmanagedType.BStr)] string Message, 
        [In()] int PushedBtnID);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnCommentInputDialogCloseEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] CommentInputDialog CommentInputDialog, 
        [In()] int PushedBtnID);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnCommentInputDialogOpenEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] CommentInputDialog CommentInputDialog);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnConnectSlaveEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnDisconnectSlaveEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnEndExecutionEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [MarshalAs(UnmanagedType.I4)] int TerminationType);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnExecutionDialogButtonEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow, 
        [In()] int PushedBtnID);
    
    /// <summary>
    /// The Arm delegates sort before their two-argument forms because the order is by full delegate
    /// name. The two forms differ by the trailing Arm int, so a handler written for one cannot be
    /// assigned to the other.
    /// </summary>
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnObjectAboutToExecute2EventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] [MarshalAs(UnmanagedType.Interface)] Command Cmmd, 
        [In()] int Arm);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnObjectAboutToExecuteEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [MarshalAs(UnmanagedType.Interface)] Command Cmmd);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnObjectExecuted2EventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] [MarshalAs(UnmanagedType.Interface)] Command Cmmd, 
        [In()] int Arm);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnObjectExecutedEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [MarshalAs(UnmanagedType.Interface)] Command Cmmd);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnOpenExecutionDialogEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] ExecutionWindow ExecutionWindow);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnOpenPartProgramEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    /// <summary>
    /// Ten parameters in the same order as DispId 15. A handler must accept BtnId5 before
    /// DefaultBtn, unlike the nine-parameter delegate that follows.
    /// </summary>
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnOpenRemotePanelDialog2EventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] int DialogId, 
        [In()] int hWnd, 
        [In()] [MarshalAs(UnmanagedType.BStr)] string Message, 
        [In()] int BtnId1, 
        [In()] int BtnId2, 
        [In()] int BtnId3, 
        [In()] int BtnId4, 
        [In()] int BtnId5, 
        [In()] int DefaultBtn);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnOpenRemotePanelDialogEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg, 
        [In()] int DialogId, 
        [In()] int hWnd, 
        [In()] [MarshalAs(UnmanagedType.BStr)] string Message, 
        [In()] int BtnId1, 
        [In()] int BtnId2, 
        [In()] int BtnId3, 
        [In()] int BtnId4, 
        [In()] int DefaultBtn);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnPCDMessageBoxCloseEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PCDMessageBox PCDMessageBox, 
        [In()] int PushedBtnID);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnPCDMessageBoxOpenEventHandler(
        [In()] [MarshalAs(UnmanagedType.Interface)] PCDMessageBox PCDMessageBox);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnSavePartProgramEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnStartExecutionEventHandler(
        [MarshalAs(UnmanagedType.Interface)] PartProgram PartProg);
    
    /// <summary>
    /// Msg is marked BStr here too, matching DispId 9 of the interface.
    /// </summary>
    [ComVisible(false)]
    public delegate void IApplicationEvents_OnUpdateStatusMessageEventHandler(
        [MarshalAs(UnmanagedType.BStr)] string Msg);
    
    /// <summary>
    /// A dispatch interface with a single declared member. DispIds need not be contiguous, and
    /// SetWarning is bound to 9.
    /// </summary>
    [Guid("6DCF14B7-782B-46FC-998C-648E8446F579")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IApplicationSettings
    {
        
        /// <summary>
        /// nIDPrompt, nType and defaultVal are marshalled as unsigned 32-bit values, while set is a
        /// signed int. A negative int cannot be passed to the uint parameters without an explicit
        /// cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(9)]
        void SetWarning(
            [MarshalAs(UnmanagedType.U4)] uint nIDPrompt, 
            [In()] int set, 
            [In()] [MarshalAs(UnmanagedType.U4)] uint nType, 
            [In()] [MarshalAs(UnmanagedType.U4)] uint defaultVal);
    }

    /// <summary>
    /// Holds doubles addressed by 32-bit positions through DispIds 1 to 4. The size and the values
    /// are handled by separate calls.
    /// </summary>
    [Guid("f7aa5e3c-0b88-4a1c-adb7-382afe884894")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IArray
    {
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void SetSize([MarshalAs(UnmanagedType.I4)] int NewSize);
        
        /// <summary>
        /// Values travel as R8, the 64-bit double, in both SetValue and GetValue, which is the same
        /// representation as a C# double.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        void SetValue([In()] [MarshalAs(UnmanagedType.I4)] int ArrayPosition, 
            [In()] [MarshalAs(UnmanagedType.R8)] double NewValue);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        double GetValue([In()] [MarshalAs(UnmanagedType.I4)] int ArrayPosition);
        
        /// <summary>
        /// GetSize returns the count as a 32-bit signed int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.I4)]
        int GetSize();
    }
    
    /// <summary>
    /// Manages index sets, each with a lower and an upper 32-bit bound. The add, set and remove
    /// calls return a bool, while the two getters return the bound directly.
    /// </summary>
    [Guid("75ef6198-a979-11d2-9158-00c04f796327")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [ComImport()]
    public interface IArrayIndex
    {
        
        /// <summary>
        /// AddIndexSet takes both bounds at once. SetLowerBound and SetUpperBound change one bound
        /// of an existing set, chosen by index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        bool AddIndexSet(
            [In()] [MarshalAs(UnmanagedType.I4)] int LowerBound, 
            [In()] [MarshalAs(UnmanagedType.I4)] int UpperBound);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        bool SetUpperBound(
            [In()] [MarshalAs(UnmanagedType.I4)] int index, 
            [In()] [MarshalAs(UnmanagedType.I4)] int UpperBound);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        bool SetLowerBound(
            [In()] [MarshalAs(UnmanagedType.I4)] int index, 
            [In()] [MarshalAs(UnmanagedType.I4)] int LowerBound);
        
        /// <summary>
        /// RemoveIndexSet takes the same index that the setters and getters use.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        bool RemoveIndexSet([In()] [MarshalAs(UnmanagedType.I4)] int index);
        
        /// <summary>
        /// The getters return only the bound, with no success flag, unlike the other four members.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.I4)]
        int GetLowerBound([In()] [MarshalAs(UnmanagedType.I4)] int index);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.I4)]
        int GetUpperBound([In()] [MarshalAs(UnmanagedType.I4)] int index);
    }
}
