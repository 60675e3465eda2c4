#pragma warning disable 1591

namespace PCDLRN {
    /// <summary>
    /// ComVisible(false) keeps this delegate out of the COM type export, so it exists only as a
    /// managed type. The Command argument carries an [Out] marshaling hint, but the parameter is
    /// neither ref nor out in C#. Assigning a new object to it inside a handler therefore never
    /// reaches the caller, and a handler can only act on the object it receives. Arm is a plain int
    /// passed by value.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnGuessEventHandler([System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] Command Command, int Arm);

    /// <summary>
    /// Handler shape for a callback that receives a single Command, marshaled as a COM interface
    /// pointer. The variant declared next adds an int Arm, so a sink that needs that value has to
    /// use the second signature.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnObjectAboutToExecuteEventHandler([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] Command Command);

    /// <summary>
    /// Same Command argument as the previous delegate, followed by an int Arm passed by value.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnObjectAboutToExecute2EventHandler([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] Command Command, int Arm);

    /// <summary>
    /// Single-argument form of the executed callback. Its Command is marshaled as an interface
    /// pointer in the same way as in the about-to-execute delegates.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnObjectExecutedEventHandler([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] Command Command);

    /// <summary>
    /// Adds an int Arm to the executed callback, mirroring how the second about-to-execute delegate
    /// extends the first.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnObjectExecuted2EventHandler([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] Command Command, int Arm);

    /// <summary>
    /// Because pval is declared out, every handler has to assign it on every return path or the
    /// code will not compile. This means a handler with no value for the given index still has to
    /// write something. The [In] on index only states the direction in which it is marshaled.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnReadCncVarEventHandler([System.Runtime.InteropServices.In()] int index, out double pval);

    /// <summary>
    /// Takes no parameters and returns nothing, so a handler learns nothing from this callback
    /// beyond the fact that it was raised.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnStartExecutionEventHandler();

    /// <summary>
    /// Two doubles are followed by three strings marshaled as BSTRs. They arrive as ordinary
    /// managed strings, and a null BSTR comes through as a null string, so handlers should allow
    /// for null in any of the three.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnToolOffsetEventHandler(double dd, double dl, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string progname, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string toolNumber);

    /// <summary>
    /// Six doubles come before the three BSTR strings. Delegate arguments bind by position, so keep
    /// this order if the signature is ever touched; reordering the parameters would silently swap
    /// values that share a type.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnWorkOffsetEventHandler(double dX, double dY, double dZ, double rx, double ry, double rz, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string file, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string progname, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string gcode);

    /// <summary>
    /// Pairs with the read callback above, but here the value arrives as a by-value double and
    /// nothing is sent back.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IPartProgramEvents_OnWriteCncVarEventHandler(int index, double val);

    /// <summary>
    /// Imported dispatch interface for a collection of PartProgram objects. DefaultMember names
    /// _Item, which carries DispId 0, the standard id for an object's default value, so
    /// default-property access from late-bound callers goes to _Item. Item, under DispId 5, takes
    /// the same kind of argument and returns the same type.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("F8513E14-EAC0-11D1-94C3-0060084043B5")]
    [System.Reflection.DefaultMember("_Item")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IPartPrograms {
        
        /// <summary>
        /// NameorNum is marshaled as a VARIANT, so one parameter can carry either a string or a
        /// number. How each type is matched to a program is decided by the server.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PartProgram Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so a caller gets no direct report of how many
        /// programs were closed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CloseAll();
        
        /// <summary>
        /// Takes the same VARIANT argument as Item, but reports its outcome as a bool instead of
        /// returning the removed object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Remove([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
        
        /// <summary>
        /// Both strings are passed as BSTRs. The PartProgram the server hands back is marshaled as
        /// an interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PartProgram Open([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MachineName);
        
        /// <summary>
        /// Units travels as the integer value of the UNITTYPE enum, while the other three arguments
        /// are BSTR strings. The new program comes back as a PartProgram interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PartProgram Add([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Name, UNITTYPE Units, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Machine, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ProbeFile);
        
        /// <summary>
        /// Default member at DispId 0, reached when a late-bound caller indexes the collection
        /// directly. Its argument is the same VARIANT as Item's.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        PartProgram _Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
    }

    /// <summary>
    /// Exposes bitmap content through two calls: one returns a size as an int, the other fills a
    /// VARIANT buffer supplied by the caller.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("3158BF53-0353-4EED-8E56-649780CFD1EA")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IPicture {
        
        /// <summary>
        /// Returns an int and takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetBitmapDataSize();
        
        /// <summary>
        /// The buffer is passed by ref as a VARIANT, so the server may store a different object in
        /// the caller's variable. Read the variable again after the call instead of relying on a
        /// reference taken before it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetBitmapData([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object buffer);
    }

    /// <summary>
    /// Both members take three doubles and return nothing. They differ only in their DispId and in
    /// which triple of values they carry.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("DBFA4CA7-C490-11D3-91B5-00C04F796327")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IPoint {
        
        /// <summary>
        /// X, Y and Z are plain doubles passed by value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void XYZ(double X, double Y, double Z);
        
        /// <summary>
        /// Same three-double shape as XYZ under the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void IJK(double I, double J, double K);
    }

    /// <summary>
    /// Dispatch interface for a probe object. Qualify takes no arguments and returns nothing, while
    /// Qualify2 takes a QualificationSettings object and returns a bool, so only the second form
    /// reports a result directly.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("FCCF1AC4-FA24-11D1-94DC-0060084043B5")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IProbe {
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Qualify();
        
        /// <summary>
        /// Returns a bool and takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Dialog();
        
        /// <summary>
        /// Item is an int passed by value, and the text comes back as a BSTR that is converted to a
        /// managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(13)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ConnectionDescription(int Item);
        
        /// <summary>
        /// Same shape as ConnectionDescription: an int in and a BSTR string out.
        /// </summary>
        [System.Runtime.InteropServices.DispId(14)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ComponentDescription(int Item);
        
        /// <summary>
        /// Takes no arguments and returns nothing. It is paired with ClearAllTips below.
        /// </summary>
        [System.Runtime.InteropServices.DispId(15)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelectAllTips();
        
        /// <summary>
        /// The counterpart of SelectAllTips, with the same empty signature.
        /// </summary>
        [System.Runtime.InteropServices.DispId(16)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ClearAllTips();
        
        /// <summary>
        /// The settings object is passed as an interface pointer, so the server works on the
        /// caller's object rather than on a copy of its values.
        /// </summary>
        [System.Runtime.InteropServices.DispId(17)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Qualify2([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] QualificationSettings Settings);
        
        /// <summary>
        /// DispIds here jump from 17 to 20. Dispatch calls use the number, not the member's
        /// position, so the value must match the server's and the gap has no effect.
        /// </summary>
        [System.Runtime.InteropServices.DispId(20)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetMeasToTheoForTips();
    }

    /// <summary>
    /// Collection of probe objects that follows the same default-member pattern as the part-program
    /// collection: _Item at DispId 0 is the default, and Item at DispId 6 takes the same VARIANT
    /// argument.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Reflection.DefaultMember("_Item")]
    [System.Runtime.InteropServices.Guid("FCCF1AC1-FA24-11D1-94DC-0060084043B5")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IProbes {
        
        /// <summary>
        /// The filename is passed as a BSTR, and the result is a bool rather than the added probe
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Add([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string filename);
        
        /// <summary>
        /// NameorNum is a VARIANT, so one parameter can carry a string or a number. The result is
        /// the lower-case probe type as declared.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        probe Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SaveChanges();
        
        /// <summary>
        /// Same empty signature as SaveChanges.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CancelChanges();
        
        /// <summary>
        /// Default member at DispId 0, with the same argument and result types as Item.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        probe _Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameorNum);
    }

    /// <summary>
    /// Holds a tool through a getter and a setter. The setter reports its outcome as a bool, while
    /// the getter returns the tool as an interface pointer.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("DBEFFD8F-8633-11D3-8B56-00C04F796352")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQualificationSettings {
        
        /// <summary>
        /// Returns the lower-case tool type, marshaled as an interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(22)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        tool GetTool();
        
        /// <summary>
        /// The tool is passed as an interface pointer, and the bool result is the only signal of
        /// whether the server accepted it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(23)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetTool([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] tool tool);
    }

    /// <summary>
    /// Entry point of the quick-start chain. BeginTask returns a QuickStartTask, the task's
    /// NextStep and PrevStep return QuickStartStep objects, and Finish returns a
    /// QuickStartAddedCommands collection whose items are Command objects.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("D2D09820-9054-11DB-B76B-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQuickStart {
        
        /// <summary>
        /// TaskNum is an int passed by value, and the started task comes back as an interface
        /// pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartTask BeginTask(int TaskNum);
        
        /// <summary>
        /// Takes no arguments and reports its outcome as a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool RemoveHit();
    }

    /// <summary>
    /// Collection of the Command objects produced when a task finishes, with _Item at DispId 0 as
    /// its default member.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Reflection.DefaultMember("_Item")]
    [System.Runtime.InteropServices.Guid("49DA44C0-C066-11DB-AEB0-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQuickStartAddedCommands {
        
        /// <summary>
        /// Unlike the VARIANT-indexed collections above, Num is an int, so only a number can select
        /// an entry.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Command Item(int Num);
        
        /// <summary>
        /// Default member at DispId 0, taking the same int as Item.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        Command _Item(int Num);
    }

    /// <summary>
    /// Every getter and setter except GetSelectionPrompt takes an int Num that selects which
    /// prompt, edit text or control it touches. Text travels as BSTR strings, and control states
    /// travel as bools.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("229F5360-9072-11DB-9350-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQuickStartStep {
        
        /// <summary>
        /// Num is an int, and the prompt comes back as a BSTR string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPrompt(int Num);
        
        /// <summary>
        /// Reads the text selected by Num. SetEditText below writes to the same index.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEditText(int Num);
        
        /// <summary>
        /// Value is passed as a BSTR. The method returns nothing, so the change is only visible
        /// through a later GetEditText call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetEditText(int Num, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        /// <summary>
        /// Returns a control's text as a BSTR string, selected by an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetControlText(int Num);
        
        /// <summary>
        /// Reads a bool for the control chosen by Num. It pairs with SetControlState below.
        /// </summary>
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GetControlState(int Num);
        
        /// <summary>
        /// Writes a bool for the control chosen by Num and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetControlState(int Num, bool Value);
        
        /// <summary>
        /// Takes no index, unlike the other getters on this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetSelectionPrompt();
    }

    /// <summary>
    /// Int-indexed collection of QuickStartStep objects, with _Item at DispId 0 as its default
    /// member.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("D763AEA0-9071-11DB-B575-0002A5D5C51B")]
    [System.Reflection.DefaultMember("_Item")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQuickStartSteps {
        
        /// <summary>
        /// Num is an int, so steps are selected by number only.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartStep Item(int Num);
        
        /// <summary>
        /// Default member at DispId 0, with the same int argument as Item.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartStep _Item(int Num);
    }

    /// <summary>
    /// Moves through a task's steps and ends it. NextStep and PrevStep each return a
    /// QuickStartStep, and Finish returns the commands collection.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("9D974AC0-906B-11DB-BB4D-0002A5D5C51B")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IQuickStartTask {
        
        /// <summary>
        /// Takes no argument, so the step it returns depends on the task's own position rather than
        /// on anything the caller passes.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartStep NextStep();
        
        /// <summary>
        /// The counterpart of NextStep, with the same empty signature and return type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartStep PrevStep();
        
        /// <summary>
        /// Returns a QuickStartAddedCommands collection, which is where the Command objects
        /// produced by the task can be read.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        QuickStartAddedCommands Finish();
    }

    /// <summary>
    /// Two angle queries, each selected by an int ArmNumber and returning a double.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("D60EE92F-89A6-40EB-B790-345AA4477A16")]
    [System.Reflection.DefaultMember("_Visible")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IReadoutWindow {
        
        /// <summary>
        /// ArmNumber is an int passed by value, and the angle comes back as a double.
        /// </summary>
        [System.Runtime.InteropServices.DispId(37)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double GetAAngle(int ArmNumber);
        
        /// <summary>
        /// Same shape as GetAAngle under the next DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispId(38)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        double GetBAngle(int ArmNumber);
    }

    /// <summary>
    /// Dispatch interface for a single registry setting, with one void action and one bool query.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("E3A6908D-CB68-42EF-987C-A05B099EDD53")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IRegistrySetting {
        
        /// <summary>
        /// Takes no arguments and returns nothing, so it gives the caller no direct report of
        /// success.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void DeleteKey();
        
        /// <summary>
        /// Returns a bool and takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool IsWriteable();
    }

    /// <summary>
    /// Collection of RegistrySetting objects that can be looked up by a VARIANT, walked with First
    /// and Next, or cleared with RemoveAll.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("70031A72-A5AC-488D-B5A2-5488D06B6E9D")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IRegistrySettings {
        
        /// <summary>
        /// Identifier is a VARIANT, so it can carry more than one type of key.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        RegistrySetting Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Identifier);
        
        /// <summary>
        /// Takes no arguments and returns a RegistrySetting, the starting point for a walk that
        /// continues with Next.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        RegistrySetting First();
        
        /// <summary>
        /// Next takes an existing RegistrySetting object rather than an index, so a walk feeds each
        /// returned setting back in.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        RegistrySetting Next([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] RegistrySetting Identifier);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveAll();
    }

    /// <summary>
    /// Two view-flip calls, each taking an int and returning an int.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("33CE09F2-FFB4-4CBD-A906-0DFDD661CB3D")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IReportControl {
        
        /// <summary>
        /// The flag is passed as an int rather than a bool, and the result is also an int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(24)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int FlipCROView(int _isVertical);
        
        /// <summary>
        /// Same int-in, int-out shape as FlipCROView.
        /// </summary>
        [System.Runtime.InteropServices.DispId(25)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int FlipCROViewByAxis(int _axisToUse);
    }

    /// <summary>
    /// Offers two parallel ways in. Item, Add and _Item return late-bound objects marshaled as
    /// IDispatch, while ItemControl and AddControl return the typed ReportControl interface for the
    /// same arguments.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Reflection.DefaultMember("_Item")]
    [System.Runtime.InteropServices.Guid("87870BF7-ED5B-450B-A0EC-A848872134FA")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IReportControls {
        
        /// <summary>
        /// NameOrNumber is a VARIANT, and the result is an untyped object marshaled as IDispatch,
        /// so members on it are reached by late binding.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
        
        /// <summary>
        /// ObjectType travels as the integer value of ENUM_REPORT_TEMPLATE_OBJECTS. Left, Top,
        /// Right and Bottom are four ints passed by value in that order, and the new object comes
        /// back as an IDispatch object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object Add(ENUM_REPORT_TEMPLATE_OBJECTS ObjectType, int Left, int Top, int Right, int Bottom);
        
        /// <summary>
        /// Takes the same VARIANT argument as Item and returns an int rather than a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int Remove([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
        
        /// <summary>
        /// Same VARIANT argument as Item, but the result is typed as ReportControl.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportControl ItemControl([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
        
        /// <summary>
        /// Same arguments in the same order as Add, but the result is typed as ReportControl.
        /// </summary>
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        ReportControl AddControl(ENUM_REPORT_TEMPLATE_OBJECTS ObjectType, int Left, int Top, int Right, int Bottom);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RefreshControls();
        
        /// <summary>
        /// Default member at DispId 0, returning an IDispatch object like Item.
        /// </summary>
        [System.Runtime.InteropServices.DispId(0)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object _Item([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object NameOrNumber);
    }
}

#pragma warning restore 1591
