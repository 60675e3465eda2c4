/*
 * Declares dispatch-only COM interfaces for reading report data and for handling report templates,
 * report windows, sections, stats directories, strategies, targets, ITempComp origins, tips,
 * toolkit commands and tools, plus the ITERATEFLAGS enum. Every method is marked InternalCall with
 * a runtime code type, so it has no managed body, and each call is dispatched late-bound through
 * IDispatch by its DispId. VARIANT parameters such as NameOrNumber, IndexOrName or ID let one
 * method accept either a string or a number. Each interface marked with DefaultMember _Item pairs
 * an Item method with a DispId 0 _Item, which becomes the default member.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System.Reflection;

    /// <summary>
    /// Each DispId here must match the COM server's, because late-bound calls are sent by number.
    /// The numbers are not consecutive, and none may be renumbered to close a gap.
    /// </summary>
    [ComImport()]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("709B1A9A-0E64-4255-A9AD-FC6F50508567")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IReportData
    {    
        /// <summary>
        /// The result is a VARIANT unboxed to object, so the caller receives whatever type the
        /// server stored in it and must check that type before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetValue([In] ENUM_FIELD_TYPES DataType, [In] int TypeIndex);
        
        /// <summary>
        /// This is the same lookup as GetValue with two extra ints, FirstArrayIndex and
        /// SecondArrayIndex, passed through unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetValue2([In] ENUM_FIELD_TYPES DataType, [In] int TypeIndex, [In] int FirstArrayIndex, [In] int SecondArrayIndex);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(3)]
        bool HasCommandData();
        
        /// <summary>
        /// The command comes back as a raw IDispatch typed as object, which a caller casts to the
        /// interface it expects. HasCommandData above is a separate bool query.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetCommand();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        int GetCount([In] ENUM_FIELD_TYPES DataType);
        
        /// <summary>
        /// The colour comes back as a plain int worked out by the server from the three doubles.
        /// The deviation and both tolerances are passed through as given.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        int GetTolColor([In] double Deviation, [In] double plustol, [In] double minustol);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetColorList();
        
        /// <summary>
        /// The result is a 32-bit float, not a double like the inputs of GetTolColor, so it carries
        /// only single precision.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(8)]
        float GetMultipleTolZone();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(9)]
        bool GetShowColorsInTwoDirections();
        
        /// <summary>
        /// This has the same shape as GetValue with a leading int refValue. GetReferenceValue2 adds
        /// the two array indices in the same way GetValue2 does.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetReferenceValue([In] int refValue, [In] ENUM_FIELD_TYPES DataType, [In] int TypeIndex);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetReferenceValue2([In] int refValue, [In] ENUM_FIELD_TYPES DataType, [In] int TypeIndex, [In] int FirstArrayIndex, [In] int SecondArrayIndex);
        
        /// <summary>
        /// The expression goes across as a BSTR and the result returns as a VARIANT, so its runtime
        /// type depends on what the server evaluates.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(12)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetExpressionValue([MarshalAs(UnmanagedType.BStr)] [In] string Expression);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(14)]
        bool HasToolkitCommandData();
        
        /// <summary>
        /// The method takes two BSTR strings and returns a VARIANT. The strings are passed
        /// positionally, so their order must match the server's.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(17)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetCommandData([MarshalAs(UnmanagedType.BStr)] [In] string _expression, [MarshalAs(UnmanagedType.BStr)] [In] string _option);
        
        /// <summary>
        /// The path comes back as a VARIANT rather than a BSTR, so callers convert the object
        /// instead of assuming it is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(18)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetReportingPath();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(19)]
        bool GetPrintBackGroundColor();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(20)]
        bool GetPrintBlackAndWhite();
    }

    /// <summary>
    /// Save and SaveAs return a bool and Close returns nothing. DispIds 7, 8 and 9 are the same
    /// ones LabelTemplateClass uses for its three methods of the same names.
    /// </summary>
    [ComImport()]
    [Guid("49B8EF53-B14E-4A41-A88A-733C51964712")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Name")]
    public interface IReportTemplate
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        bool Save();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(8)]
        bool SaveAs([MarshalAs(UnmanagedType.BStr)] [In] string filename);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(9)]
        void Close();
    }

    /// <summary>
    /// Open, Add, Item and _Item all return ReportTemplate as an interface pointer. Item and _Item
    /// differ only in DispId, 7 versus 0, and _Item is the default member.
    /// </summary>
    [ComImport()]
    [Guid("CEED993E-7A5F-49C5-862D-85D30DDB1EE1")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface IReportTemplates
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ReportTemplate Open([MarshalAs(UnmanagedType.BStr)] [In] string filename);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ReportTemplate Add();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ReportTemplate Item([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ReportTemplate _Item([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
    }

    /// <summary>
    /// Most methods return an int status rather than a bool. GetCustomReportName returns a BSTR for
    /// an int index, and LoadCustomReport takes a VARIANT, so either that name or a number can be
    /// passed back.
    /// </summary>
    [ComImport()]
    [Guid("9BA4E2E1-668C-4C94-A523-501F7515474A")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IReportWindow
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4)]
        int LoadReportTemplate([MarshalAs(UnmanagedType.BStr)] [In] string filename);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        int SetCurrentAsDefaultReport();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        int PrintReport();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        int RefreshReport();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(8)]
        int FullReportMode();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(9)]
        int LastExecutionReportMode();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(13)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetCustomReportName([In] int index);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(14)]
        int LoadCustomReport([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
        
        /// <summary>
        /// HiPart and LoPart are passed by reference, so the server reads both caller variables and
        /// may overwrite them. C# requires both to be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(15)]
        int GenerateStatusReportBitmapUid([MarshalAs(UnmanagedType.BStr)] [In] string filename, [MarshalAs(UnmanagedType.BStr)] [In] string templatename, ref int HiPart, ref int LoPart);
        
        /// <summary>
        /// The three GenerateStatusReportBitmap methods share filename and templatename. They
        /// differ only in the last two arguments: two ref ints, two strings named start and end, or
        /// two Command objects.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(16)]
        int GenerateStatusReportBitmapId([MarshalAs(UnmanagedType.BStr)] [In] string filename, [MarshalAs(UnmanagedType.BStr)] [In] string templatename, [MarshalAs(UnmanagedType.BStr)] [In] string start, [MarshalAs(UnmanagedType.BStr)] [In] string end);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(17)]
        int GenerateStatusReportBitmap([MarshalAs(UnmanagedType.BStr)] [In] string filename, [MarshalAs(UnmanagedType.BStr)] [In] string templatename, [MarshalAs(UnmanagedType.Interface)] [In] Command startCmd, [MarshalAs(UnmanagedType.Interface)] [In] Command endCmd);
    }

    /// <summary>
    /// Add and InsertSectionBefore both take a BSTR Name and return a Section. Remove returns a
    /// bool, and Item and _Item take the name or number as a VARIANT.
    /// </summary>
    [ComImport()]
    [Guid("B72DB878-07CD-4D6A-BF88-5E2DA954C2D9")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface ISections
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Section Add([MarshalAs(UnmanagedType.BStr)] [In] string Name);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(2)]
        bool Remove([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(3)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Section Item([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(4)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Section InsertSectionBefore([MarshalAs(UnmanagedType.BStr)] [In] string Name);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Section _Item([MarshalAs(UnmanagedType.Struct)] [In] object NameOrNumber);
    }

    /// <summary>
    /// Directories are addressed by an int index for Get, Set and Remove but appended with
    /// AddStatsDir by string alone. Add, Set and Remove report success as a bool.
    /// </summary>
    [ComImport()]
    [Guid("D0BC0E76-AA4C-11D2-9158-00C04F796327")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IStatistics
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(8)]
        bool AddStatsDir([MarshalAs(UnmanagedType.BStr)] [In] string Dir);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetStatsDir([In] int index);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(10)]
        bool SetStatsDir([In] int index, [MarshalAs(UnmanagedType.BStr)] [In] string Dir);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(11)]
        bool RemoveStatsDir([In] int index);
    }

    /// <summary>
    /// There is no DefaultMember or DispId 0 member here, so unlike the other lookup interfaces
    /// this one offers late-bound callers no default indexer. Both methods take the index or name
    /// as a VARIANT.
    /// </summary>
    [ComImport()]
    [Guid("AC0A42F6-617F-404A-B5FD-8612A9DBB92F")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IStrategies
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Strategy Item([MarshalAs(UnmanagedType.Struct)] [In] object IndexOrName);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        bool SetCurrentStrategy([MarshalAs(UnmanagedType.Struct)] [In] object IndexOrName);
    }

    /// <summary>
    /// The values are distinct powers of two, so they can be combined with a bitwise OR:
    /// PCD_BODY_AX | PCD_MEAS_ALL gives 5. There is no Flags attribute, so calling ToString on 5
    /// prints the number rather than the two names.
    /// </summary>
    public enum ITERATEFLAGS
    {
        PCD_BODY_AX = 1,
        PCD_AV_ERROR = 2,
        PCD_MEAS_ALL = 4,
        PCD_MEAS_ALL_ALWAYS = 8,
    }

    /// <summary>
    /// Targets are addressed by a plain int rather than a VARIANT, so names cannot be used. Add and
    /// Remove return nothing, and Add takes its two doubles in the order a, b.
    /// </summary>
    [ComImport()]
    [Guid("2B25D782-AE2B-4EA0-BF00-E187C407A953")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface ITargets
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Target Item([In] int Num);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        void Remove([In] int Num);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        void Add([In] double a, [In] double b);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Target _Item([In] int Num);
    }

    [ComImport()]
    [Guid("D0BC0E6D-AA4C-11D2-9158-00C04F796327")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface ITempComp
    {    
        /// <summary>
        /// SetOrigin sends the three coordinates by value and returns a bool. GetOrigin hands them
        /// back through its ref parameters, so the caller passes assigned variables and reads the
        /// results from them afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        bool SetOrigin([In] double X, [In] double Y, [In] double Z);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        bool GetOrigin(ref double X, ref double Y, ref double Z);
    }

    [ComImport()]
    [Guid("FCCF1ACA-FA24-11D1-94DC-0060084043B5")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface ITip
    {    
        /// <summary>
        /// ITip exposes only ResetMeasToTheo, which takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(23)]
        void ResetMeasToTheo();
    }

    /// <summary>
    /// Item and _Item take a VARIANT name or number, yet Remove takes only an int. Add returns an
    /// int, whereas ITargets.Add returns nothing.
    /// </summary>
    [ComImport()]
    [Guid("FCCF1AC7-FA24-11D1-94DC-0060084043B5")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface ITips
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Tip Item([MarshalAs(UnmanagedType.Struct)] [In] object NameorNum);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        void Remove([In] int Num);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        int Add([In] double a, [In] double b);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Tip _Item([MarshalAs(UnmanagedType.Struct)] [In] object NameorNum);
    }

    /// <summary>
    /// Both members return a Command for a VARIANT name or number, and the interface declares no
    /// way to add or remove commands.
    /// </summary>
    [ComImport()]
    [Guid("5C4DEB86-82ED-460B-9861-990503BF692D")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface IToolkitInternalCommands
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Command Item([MarshalAs(UnmanagedType.Struct)] [In] object NameorNum);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Command _Item([MarshalAs(UnmanagedType.Struct)] [In] object NameorNum);
    }

    /// <summary>
    /// Add and Remove key tools by a BSTR ID string, while Item and _Item take the ID as a VARIANT.
    /// Remove reports success as a bool, and Add returns the tool interface.
    /// </summary>
    [ComImport()]
    [Guid("FCCF1ADF-FA24-11D1-94DC-0060084043B5")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [DefaultMemberAttribute("_Item")]
    public interface ITools
    {    
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.Interface)]
        tool Add([MarshalAs(UnmanagedType.BStr)] [In] string ID);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(6)]
        bool Remove([MarshalAs(UnmanagedType.BStr)] [In] string ID);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        tool Item([MarshalAs(UnmanagedType.Struct)] [In] object ID);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Interface)]
        tool _Item([MarshalAs(UnmanagedType.Struct)] [In] object ID);
    }
}
