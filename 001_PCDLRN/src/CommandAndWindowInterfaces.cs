#pragma warning disable 1591

namespace PCDLRN
{
  using System;
  using System.Reflection;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  
  /// <summary>
  /// Reads and writes per-entry formatting through getter and setter pairs, where the int index
  /// picks the entry in each call. Each setter returns a bool from the server, so callers should
  /// check it rather than assume the format or axis changed. The Guid must stay exactly as it is,
  /// because it is the interface ID the COM object is queried for.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [Guid("AF323DBA-AB0A-11D2-9158-00C04F796327")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [ComImport()]
  public interface IDimInfo
  {
    
    /// <summary>
    /// The runtime sends this DispId to Invoke instead of the C# method name, so renaming a method
    /// leaves calls working. Changing a DispId sends the call to a different server member, or to
    /// none. The same rule holds for every member in this file.
    /// </summary>
    [DispId(4)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    ENUM_DINFO_FIELD_TYPES GetFieldFormat(int index);
    
    [DispId(5)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetFieldFormat(int index, ENUM_DINFO_FIELD_TYPES FieldType);

    [DispId(6)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    ENUM_DINFO_LOC_AXES GetLocationAxis(int index);
    
    [DispId(7)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetLocationAxis(int index, ENUM_DINFO_LOC_AXES AXIS);
    
    [DispId(8)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    ENUM_DINFO_TP_AXES GetTruePosAxis(int index);
    
    [DispId(9)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetTruePosAxis(int index, ENUM_DINFO_TP_AXES AXIS);
  }
  
  /// <summary>
  /// Drives a dimension command through three dispatch calls. Evaluate and AddAxes take no
  /// arguments and return nothing, so their effect can only be seen by reading the command
  /// afterwards.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [Guid("EB3ECBD4-0B76-11D2-94F0-0060084043B5")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [ComImport()]
  public interface IDimensionCmd
  {
    [DispId(36)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Evaluate();
    
    [DispId(41)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void AddAxes();
    
    /// <summary>
    /// The result is a VARIANT unmarshalled to object (UnmanagedType.Struct), so the caller must
    /// test or cast its runtime type. Alignment is sent as a BSTR.
    /// </summary>
    [DispId(44)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object GetProfilePointInfos(ENUM_POINT_INFO_TYPES InfoType, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment);
  }
  
  /// <summary>
  /// Wraps a transformation matrix held by the server. Reset, Normalize, SetMatrix and the rotation
  /// calls return nothing, so their results show only through Item, the transform calls or
  /// Multiply. Most members take an ENUM_PLANE_TYPE workplane next to their data.
  /// </summary>
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [Guid("DBFA4CA4-C490-11D3-91B5-00C04F796327")]
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [DefaultMember("_Copy")]
  [ComImport()]
  public interface IDmisMatrix
  {
    [DispId(8)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Reset();
    
    [DispId(9)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Normalize();

    /// <summary>
    /// Vector and Point are passed as COM interface pointers to PointData objects, not as copied
    /// coordinates.
    /// </summary>
    [DispId(10)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SetMatrix([MarshalAs(UnmanagedType.Interface)] PointData Vector, [MarshalAs(UnmanagedType.Interface)] PointData Point, ENUM_PLANE_TYPE Workplane);
    
    [DispId(11)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void RotateByAngle(double Angle, ENUM_PLANE_TYPE Workplane);
    
    [DispId(12)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void RotateToPoint(double X, double Y, ENUM_PLANE_TYPE Workplane);
    
    [DispId(13)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void RotateToVector([MarshalAs(UnmanagedType.Interface)] PointData Vector, ENUM_PLANE_TYPE Workplane);
    
    /// <summary>
    /// PointData is passed by ref, so the server may put a different PointData object into the
    /// caller's variable. Read the variable after the call instead of holding on to the object
    /// passed in. C# also requires the variable to be definitely assigned before the call.
    /// </summary>
    [DispId(14)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void TransformDataBack([MarshalAs(UnmanagedType.Interface)] ref PointData PointData, ENUM_TRANSFORMATION_TYPES TransformationType, ENUM_PLANE_TYPE Workplane);
    
    [DispId(15)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void TransformDataForward([MarshalAs(UnmanagedType.Interface)] ref PointData PointData, ENUM_TRANSFORMATION_TYPES TransformationType, ENUM_PLANE_TYPE Workplane);

    /// <summary>
    /// Returns one matrix element as a double, selected by Num.
    /// </summary>
    [DispId(16)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    double Item(int Num);
    
    /// <summary>
    /// The product comes back as another DmisMatrix interface pointer, so the result is a separate
    /// COM object reached through the server.
    /// </summary>
    [DispId(17)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    DmisMatrix Multiply([MarshalAs(UnmanagedType.Interface)] DmisMatrix SecondMatrix);
  }
  
  /// <summary>
  /// Gives access to a feature command. It covers the input feature list, edited by index or by ID,
  /// and point and vector data split into theoretical or measured sets by FDATA_DATASET. It also
  /// covers single hits, whole point sets, nominal calculation and evaluation. Almost every member
  /// returns a bool from the server next to any data.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [Guid("EB3ECBD7-0B76-11D2-94F0-0060084043B5")]
  [ComImport()]
  public interface IFeatCmd
  {
    [DispId(58)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool GenerateHits();
    
    /// <summary>
    /// GetData and PutData take the same six parameters, and both pass PointData by ref. The object
    /// in the caller's variable may therefore be replaced in either direction.
    /// </summary>
    [DispId(59)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool GetData([MarshalAs(UnmanagedType.Interface)] ref PointData PointData, FDATA_TYPES DataType, FDATA_DATASET TheoMeas, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string AlignID, ENUM_PLANE_TYPE Workplane);
    
    [DispId(60)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool PutData([MarshalAs(UnmanagedType.Interface)] ref PointData Data, FDATA_TYPES DataType, FDATA_DATASET TheoMeas, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string AlignID, ENUM_PLANE_TYPE Workplane);
    
    /// <summary>
    /// SetInputFeat and RemoveInputFeat address an input by int index. AddInputFeat takes only the
    /// BSTR ID, and GetInputID maps an index back to its ID.
    /// </summary>
    [DispId(61)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetInputFeat([MarshalAs(UnmanagedType.BStr)] string ID, int index);
    
    [DispId(62)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool RemoveInputFeat(int index);

    [DispId(63)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool AddInputFeat([MarshalAs(UnmanagedType.BStr)] string ID);
    
    [DispId(64)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetInputID(int index);
    
    /// <summary>
    /// GetHit and GetSampleHit take identical parameters and return a PointData interface. The hit
    /// is chosen by index, and the data type, dataset, coordinate system, alignment name and
    /// workplane select how its values are given.
    /// </summary>
    [DispId(65)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    PointData GetHit(int index, FHITDATA_TYPES DataType, FDATA_DATASET MeasOrTheo, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment, ENUM_PLANE_TYPE Workplane);
    
    /// <summary>
    /// The I, J and K or X, Y and Z results come back through ref doubles, so the caller's
    /// variables must be assigned before the call and are overwritten by the server. The bool
    /// return comes separately from these values.
    /// </summary>
    [DispId(66)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool GetVector(FVECTOR_TYPES VectorType, FDATA_DATASET TheoMeas, ref double I, ref double J, ref double K);
    
    [DispId(67)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool GetPoint(FPOINT_TYPES PointType, FDATA_DATASET TheoMeas, ref double X, ref double Y, ref double Z);
    
    [DispId(68)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool PutVector(FVECTOR_TYPES VectorType, FDATA_DATASET TheoMeas, double I, double J, double K);
    
    [DispId(69)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool PutPoint(FPOINT_TYPES PointType, FDATA_DATASET TheoMeas, double X, double Y, double Z);

    /// <summary>
    /// Handles two vectors at once, the first in I1 to K1 and the second in I2 to K2. The Get form
    /// fills them through ref and the Put form sends them by value.
    /// </summary>
    [DispId(70)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool GetSurfaceVectors(FDATA_DATASET TheoMeas, ref double I1, ref double J1, ref double K1, ref double I2, ref double J2, ref double K2);
    
    [DispId(71)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool PutSurfaceVectors(FDATA_DATASET TheoMeas, double I1, double J1, double K1, double I2, double J2, double K2);
    
    /// <summary>
    /// Reads and writes one double offset per input, addressed by the same int index as the input
    /// list.
    /// </summary>
    [DispId(72)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    double GetInputOffset(int index);
    
    [DispId(73)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetInputOffset(int index, double Offset);
    
    [DispId(74)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool CalculateNominals();
    
    [DispId(75)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool CountHits();
    
    /// <summary>
    /// SetHit takes only index, data type, dataset and coordinates. SetHit2 takes the same values
    /// plus coordinate system, alignment name and workplane, so the two overloads differ in whether
    /// a frame is named.
    /// </summary>
    [DispId(89)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetHit(int index, FHITDATA_TYPES DataType, FDATA_DATASET MeasOrTheo, double X, double Y, double Z);
    
    [DispId(90)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool SetHit2(int index, FHITDATA_TYPES DataType, FDATA_DATASET MeasOrTheo, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment, ENUM_PLANE_TYPE Workplane, double X, double Y, double Z);
    
    [DispId(91)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    bool Evaluate(EVALUATION_TYPES MeasNominal);
    
    /// <summary>
    /// FHidden hides this member from type library browsers. It is still callable through its
    /// DispId like any other member.
    /// </summary>
    [DispId(93)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [TypeLibFunc(TypeLibFuncFlags.FHidden)]
    bool GetHitTValue(int index, ref double T);
    
    [DispId(99)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    PointData GetSampleHit(int index, FHITDATA_TYPES DataType, FDATA_DATASET MeasOrTheo, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment, ENUM_PLANE_TYPE Workplane);
    
    [DispId(100)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    PointData GetCircMoveItem(int CircMove_Index, int Move_index, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment, ENUM_PLANE_TYPE Workplane);
    
    /// <summary>
    /// Returns the form error as a plain double, with no bool status.
    /// </summary>
    [DispId(101)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    double GetFormError();
    
    /// <summary>
    /// Returns every point of the chosen data type and dataset as one VARIANT unmarshalled to
    /// object. The caller must test its runtime type before use.
    /// </summary>
    [DispId(102)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Struct)]
    object GetPoints(FHITDATA_TYPES DataType, FDATA_DATASET MeasOrTheo, FDATA_COORDSYS CoordSystem, [MarshalAs(UnmanagedType.BStr)] string Alignment, ENUM_PLANE_TYPE Workplane);
    
    /// <summary>
    /// IDs is marshalled as a VARIANT, so one object carries the whole set of feature IDs in a
    /// single call. The int result comes from the server.
    /// </summary>
    [DispId(103)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    int AddInputFeatures([MarshalAs(UnmanagedType.Struct)] object IDs);
  }

  /// <summary>
  /// Controls the edit window. Parameterless calls switch the display mode (command, report, last
  /// execution report, DMIS, summary), and other calls set print and DMIS output options, print,
  /// and move commands through the clipboard.
  /// </summary>
  [Guid("72555400-EC03-11D1-94C4-0060084043B5")]
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [DefaultMember("_Visible")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [ComImport()]
  public interface IEditWindow
  {

    [DispId(18)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void CommandMode();
    
    [DispId(19)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void ReportMode();
    
    [DispId(20)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SetPrintOptions(PCDPRINTLOC Location, ENUM_PCD_ON_OFF Draft, PCDPRINTFILEMODE Filemode, int ExtNum);
    
    [DispId(21)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void PrintEditWindow();
    
    /// <summary>
    /// Takes the same first four arguments as SetPrintOptions, followed by an output file name
    /// (BSTR), a file format and a bool.
    /// </summary>
    [DispId(22)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SetPrintOptionsEx(PCDPRINTLOC Location, ENUM_PCD_ON_OFF Draft, PCDPRINTFILEMODE Filemode, int ExtNum, [MarshalAs(UnmanagedType.BStr)] string filename, PCDFILEPRINTFORMAT format, bool bHyperReportsInline);
    
    /// <summary>
    /// filename is sent as a BSTR, and the overwrite and theoretical-output choices are enums
    /// rather than bools, despite their b prefixes.
    /// </summary>
    [DispId(23)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SetDMISOutputOptions(bool bEnable, [MarshalAs(UnmanagedType.BStr)] string filename, ENUM_DMIS_OVERWRITE bOverwrite, ENUM_DMIS_OUTPUT_THEOS bOutputTheos, bool bOutputFeatWithDimensions);
    
    [DispId(24)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void LastExecutionReportMode();
    
    [DispId(25)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void DMISMode();
    
    /// <summary>
    /// Takes a Command interface pointer and returns that command's text as a BSTR.
    /// </summary>
    [DispId(26)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string GetCommandText([MarshalAs(UnmanagedType.Interface)] Command Command);
    
    [DispId(27)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SummaryMode();
    
    [DispId(29)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void SelectCommand();
    
    [DispId(30)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void CopySelectedToClipboard();

    [DispId(31)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void PasteFromClipboard();
    
    [DispId(32)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    int SetPasteWithPatternMirror(int Type);
    
    [DispId(33)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void PasteFromClipboardWithPattern();
  }
  
  /// <summary>
  /// Looks up Command objects in the executed commands list in three ways: by int position through
  /// Item, by a unique ID passed as high and low int halves through FindByUniqueID, or by a VARIANT
  /// identifier through _Item.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [DefaultMember("_Item")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [Guid("E0E27082-61E8-4442-BB8F-DACAC26C9F04")]
  [ComImport()]
  public interface IExecutedCommands
  {
    [DispId(5)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    Command Item(int Num);
    
    [DispId(6)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    Command FindByUniqueID(int HiPart, int LoPart);

    /// <summary>
    /// DispId 0 is DISPID_VALUE, the default member of a dispatch object, and it matches
    /// DefaultMember("_Item"). Late-bound callers that index the collection directly therefore
    /// reach this method, with the identifier sent as a VARIANT.
    /// </summary>
    [DispId(0)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    [return: MarshalAs(UnmanagedType.Interface)]
    Command _Item([MarshalAs(UnmanagedType.Struct)] object Identifier);
  }
  
  /// <summary>
  /// Sends execution control requests such as cancel, continue, stop, skip, jump, step and scan
  /// done to the server. Each member takes no arguments and returns nothing, so every call only
  /// sends its DispId through Invoke.
  /// </summary>
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [DefaultMember("_Visible")]
  [Guid("73655400-EC03-11D1-94C4-0060084043B5")]
  [ComImport()]
  public interface IExecutionWindow
  {
    [DispId(9)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void CancelExecution();
    
    [DispId(10)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void EraseHit();
    
    [DispId(11)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Continue();
    
    /// <summary>
    /// The lowercase name has no effect on dispatch because DispId 12 is what gets sent. C# callers
    /// still have to use the name exactly as written.
    /// </summary>
    [DispId(12)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void stop();
    
    [DispId(13)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Skip();
    
    [DispId(14)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Jump();
    
    [DispId(15)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void StepNext();
    
    [DispId(16)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void StepInto();
    
    [DispId(17)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void NewRow();
    
    [DispId(18)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void ScanDone();
    
    [DispId(19)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void Watch();
    
    [DispId(20)]
    [MethodImpl(MethodImplOptions.InternalCall | MethodImplOptions.PreserveSig)]
    void ScaleProbe();
  }
}
