/*
 * Declares managed wrappers for three COM classes and a set of int-backed enumerations.
 * ENUM_PCD_ON_OFF is one of the enumerations that appears in the wrappers' method parameters. Each
 * wrapper is marked ComImport with a fixed Guid, so constructing it asks the runtime to activate
 * that COM class. Its extern methods have no managed body: the runtime forwards every call to the
 * COM object, and the DispId attributes carry the dispatch identifiers. Strings cross as BSTRs,
 * Command arguments and results as interface pointers, and the object argument as a VARIANT.
 * Several enums start above zero, some are sparse, and one repeats a value, so default values and
 * int casts need care.
 */
namespace PCDLRN {
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Constructing this class activates the COM object registered under the Guid above.
    /// ClassInterfaceType.None stops a class interface from being generated, so callers reach these
    /// members through IEditWindow or EditWindow. DefaultMember names _Visible as the member that
    /// default-member callers, such as late-bound Visual Basic code, resolve to. Every method is
    /// virtual extern with InternalCall, so its behaviour lives in the COM object, not in managed
    /// code here.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [GuidAttribute("72555402-EC03-11D1-94C4-0060084043B5")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("_Visible")]
    [ComImport()]
    public class EditWindowClass : IEditWindow, EditWindow {
        
        // Methods
        [DispId(18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CommandMode();
        [DispId(19)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ReportMode();
        /// <summary>
        /// Draft takes ENUM_PCD_ON_OFF, the 0/1 enum declared further down, and ExtNum crosses as a
        /// plain int. All four arguments are value types, so none needs a MarshalAs attribute.
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SetPrintOptions(PCDPRINTLOC Location, ENUM_PCD_ON_OFF Draft, PCDPRINTFILEMODE Filemode, int ExtNum);
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void PrintEditWindow();
        /// <summary>
        /// Takes the same first four arguments as SetPrintOptions, plus an output file name
        /// marshalled as a BSTR, a PCDFILEPRINTFORMAT and a bool. A null filename crosses as a null
        /// BSTR.
        /// </summary>
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SetPrintOptionsEx(PCDPRINTLOC Location, ENUM_PCD_ON_OFF Draft, PCDPRINTFILEMODE Filemode, int ExtNum, [MarshalAs(UnmanagedType.BStr)] string filename, PCDFILEPRINTFORMAT format, bool bHyperReportsInline);
        /// <summary>
        /// The filename crosses as a BSTR, while the overwrite and theoretical-output choices are
        /// passed as enum values rather than bools, so each is sent as its underlying int.
        /// </summary>
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SetDMISOutputOptions(bool bEnable, [MarshalAs(UnmanagedType.BStr)] string filename, ENUM_DMIS_OVERWRITE bOverwrite, ENUM_DMIS_OUTPUT_THEOS bOutputTheos, bool bOutputFeatWithDimensions);
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void LastExecutionReportMode();
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void DMISMode();
        /// <summary>
        /// The Command argument is passed as a COM interface pointer, and the text returns as a
        /// BSTR that the interop layer copies into a managed string. A Command obtained from
        /// ExecutedCommandsClass.Item, FindByUniqueID or _Item has exactly this parameter type and
        /// can be passed in directly.
        /// </summary>
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCommandText([MarshalAs(UnmanagedType.Interface)] Command Command);
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SummaryMode();
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void SelectCommand();
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CopySelectedToClipboard();
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void PasteFromClipboard();
        /// <summary>
        /// One of the two methods in this class that return a value. It takes and returns a plain
        /// int, so no enum checking happens on either side of the call.
        /// </summary>
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int SetPasteWithPatternMirror(int Type);
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void PasteFromClipboardWithPattern();
    }
    
    /// <summary>
    /// Activated by its own Guid like the other wrappers, this class exposes three ways to fetch a
    /// Command. The three ways are by int position, by a two-part identifier, or through the
    /// default member _Item. All three return the result as a COM interface pointer wrapped in the
    /// managed Command type.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [GuidAttribute("E0E27084-61E8-4442-BB8F-DACAC26C9F04")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("_Item")]
    [ComImport()]
    public class ExecutedCommandsClass : IExecutedCommands, ExecutedCommands {
        
        // Methods
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Command Item(int Num);
        /// <summary>
        /// The identifier is supplied as two separate ints, HiPart and LoPart. Their order matters:
        /// swapping them sends a different pair to the COM object.
        /// </summary>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Command FindByUniqueID(int HiPart, int LoPart);
        /// <summary>
        /// DispId 0 is the COM default-value dispatch identifier, which matches
        /// DefaultMember("_Item"), so late-bound default calls land here. Identifier is marshalled
        /// as a VARIANT, so a boxed int or a string crosses together with its type tag. Item, by
        /// contrast, accepts only an int.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Command _Item([MarshalAs(UnmanagedType.Struct)] object Identifier);
    }
    
    /// <summary>
    /// Activated by its own Guid, with the same _Visible default member as EditWindowClass. All
    /// twelve methods take no arguments and return nothing, so each is a single call into the COM
    /// object with no result to inspect.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [GuidAttribute("73655402-EC03-11D1-94C4-0060084043B5")]
    [ClassInterface(ClassInterfaceType.None)]
    [DefaultMember("_Visible")]
    [ComImport()]
    public class ExecutionWindowClass : IExecutionWindow, ExecutionWindow {
        
        // Methods
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CancelExecution();
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void EraseHit();
        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Continue();
        /// <summary>
        /// The lower-case name is the member name callers bind to, so renaming it breaks every
        /// existing call. Late-bound callers reach it through DispId 12.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void stop();
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Skip();
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Jump();
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void StepNext();
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void StepInto();
        [DispId(17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void NewRow();
        [DispId(18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ScanDone();
        [DispId(19)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Watch();
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ScaleProbe();
    }
    
    /// <summary>
    /// Values run without gaps from 0 to 16, so an int v is a defined member exactly when 0 &lt;= v
    /// &lt;= 16. For example, (ENUM_FILE_IO_TYPES)11 is PCD_FILE_COPY.
    /// </summary>
    public enum ENUM_FILE_IO_TYPES {
        
        PCD_FILE_OPEN = 0,
        
        PCD_FILE_CLOSE = 1,
        
        PCD_FILE_WRITELINE = 2,
        
        PCD_FILE_READLINE = 3,
        
        PCD_FILE_WRITECHARACTER = 4,
        
        PCD_FILE_READCHARACTER = 5,
        
        PCD_FILE_WRITEBLOCK = 6,
        
        PCD_FILE_READBLOCK = 7,
        
        PCD_FILE_REWIND = 8,
        
        PCD_FILE_SAVEPOSITION = 9,
        
        PCD_FILE_RECALLPOSITION = 10,
        
        PCD_FILE_COPY = 11,
        
        PCD_FILE_MOVE = 12,
        
        PCD_FILE_DELETE = 13,
        
        PCD_FILE_EXISTS = 14,
        
        PCD_FILE_DIALOG = 15,
        
        PCD_FILE_READUPTO = 16,
    }
    
    /// <summary>
    /// Numbering starts at 1, so default(ENUM_FILE_OPEN_TYPES) is 0 and matches no member. Any
    /// field of this type that is never assigned holds that value.
    /// </summary>
    public enum ENUM_FILE_OPEN_TYPES {
        
        PCD_FILE_WRITE = 1,
        
        PCD_FILE_READ = 2,
        
        PCD_FILE_APPEND = 3,
    }
    
    /// <summary>
    /// The values 4, 5, 10, 11 and 13 are sparse, so they cannot serve as array indices. A cast
    /// such as (FDATA_COORDSYS)12 compiles but is not defined; use Enum.IsDefined when converting
    /// from an int.
    /// </summary>
    public enum FDATA_COORDSYS {
        
        FDATA_POLAR = 4,
        
        FDATA_CAD = 5,
        
        FDATA_PARTMM3 = 10,
        
        FDATA_MACHINE = 11,
        
        FDATA_PART = 13,
    }
    
    public enum FDATA_DATASET {
        
        FDATA_THEO = 2,
        
        FDATA_MEAS = 3,
        
        FDATA_TARG = 27,
        
        /// <summary>
        /// FDATA_ALL is not the bitwise OR of the other three members. 2 | 3 | 27 gives 27, which
        /// is FDATA_TARG, so combining members with | never yields FDATA_ALL.
        /// </summary>
        FDATA_ALL = 100,
    }
    
    public enum ENUM_FILTER_TYPES {
        
        FILTER_LINEAR = 0,
        
        FILTER_POLAR = 1,
    }
    
    public enum ENUM_GENERIC_ALIGN {
        
        GENERIC_ALIGN_DEPENDENT = 0,
        
        GENERIC_ALIGN_INDEPENDENT = 1,
    }
    
    public enum ENUM_GENERIC_DISPLAY {
        
        GENERIC_DISPLAY_RADIUS = 0,
        
        GENERIC_DISPLAY_DIAMETER = 1,
    }
    
    public enum ENUM_GENERIC_TYPES {
        
        GENERIC_POINT = 0,
        
        GENERIC_PLANE = 1,
        
        GENERIC_LINE = 2,
        
        GENERIC_CIRCLE = 3,
        
        GENERIC_SPHERE = 4,
        
        GENERIC_CYLINDER = 5,
        
        GENERIC_ROUND_SLOT = 6,
        
        GENERIC_SQUARE_SLOT = 7,
        
        GENERIC_CONE = 8,
        
        /// <summary>
        /// GENERIC_NONE is the last value, 9, not 0, so a default-initialised ENUM_GENERIC_TYPES
        /// reads as GENERIC_POINT rather than as none.
        /// </summary>
        GENERIC_NONE = 9,
    }
    
    public enum ENUM_HATCH_STYLE {
        
        HATCH_STYLE_HORIZONTAL = 0,
        
        HATCH_STYLE_VERTICAL = 1,
        
        HATCH_STYLE_FDIAGONAL = 2,
        
        HATCH_STYLE_BDIAGONAL = 3,
        
        HATCH_STYLE_CROSS = 4,
        
        HATCH_STYLE_DIAGCROSS = 5,
        
        /// <summary>
        /// The jump to 99 leaves 6 through 98 undefined. A loop from 0 to the highest value
        /// therefore passes through 93 undefined values before reaching HATCH_STYLE_NONE.
        /// </summary>
        HATCH_STYLE_NONE = 99,
    }
    
    public enum ENUM_MARK_NEW_ALIGNMENT_MODE {
        
        NEWALIGN = 0,
        
        SAMEALIGN = 1,
    }
    
    public enum ENUM_MASTERSLAVEDIALOG_MEASUREARM {
        
        MEASURE_BOTH = 0,
        
        MEASURE_MASTER = 1,
        
        MEASURE_SLAVE = 2,
    }
    
    public enum ENUM_MASTERSLAVEDIALOG_MEASUREDCC {
        
        MEASURE_MANUAL = 0,
        
        MEASURE_DCC = 1,
    }
    
    /// <summary>
    /// Starts at 1, so the default value 0 is not a member. Enum.GetValues returns 116 members: 1
    /// to 47 and 50 to 118.
    /// </summary>
    public enum ENUM_PAGE_FORMAT {
        
        PAPER_LETTER = 1,
        
        PAPER_LETTERSMALL = 2,
        
        PAPER_TABLOID = 3,
        
        PAPER_LEDGER = 4,
        
        PAPER_LEGAL = 5,
        
        PAPER_STATEMENT = 6,
        
        PAPER_EXECUTIVE = 7,
        
        PAPER_A3 = 8,
        
        PAPER_A4 = 9,
        
        PAPER_A4SMALL = 10,
        
        PAPER_A5 = 11,
        
        PAPER_B4 = 12,
        
        PAPER_B5 = 13,
        
        PAPER_FOLIO = 14,
        
        PAPER_QUARTO = 15,
        
        PAPER_10X14 = 16,
        
        PAPER_11X17 = 17,
        
        PAPER_NOTE = 18,
        
        PAPER_ENV_9 = 19,
        
        PAPER_ENV_10 = 20,
        
        PAPER_ENV_11 = 21,
        
        PAPER_ENV_12 = 22,
        
        PAPER_ENV_14 = 23,
        
        PAPER_CSHEET = 24,
        
        PAPER_DSHEET = 25,
        
        PAPER_ESHEET = 26,
        
        PAPER_ENV_DL = 27,
        
        PAPER_ENV_C5 = 28,
        
        PAPER_ENV_C3 = 29,
        
        PAPER_ENV_C4 = 30,
        
        PAPER_ENV_C6 = 31,
        
        PAPER_ENV_C65 = 32,
        
        PAPER_ENV_B4 = 33,
        
        PAPER_ENV_B5 = 34,
        
        PAPER_ENV_B6 = 35,
        
        PAPER_ENV_ITALY = 36,
        
        PAPER_ENV_MONARCH = 37,
        
        PAPER_ENV_PERSONAL = 38,
        
        PAPER_FANFOLD_US = 39,
        
        PAPER_FANFOLD_STD_GERMAN = 40,
        
        PAPER_FANFOLD_LGL_GERMAN = 41,
        
        PAPER_ISO_B4 = 42,
        
        PAPER_JAPANESE_POSTCARD = 43,
        
        PAPER_9X11 = 44,
        
        PAPER_10X11 = 45,
        
        PAPER_15X11 = 46,
        
        PAPER_ENV_INVITE = 47,
        
        /// <summary>
        /// The numbering skips 48 and 49. (ENUM_PAGE_FORMAT)48 compiles, but Enum.IsDefined returns
        /// false for it.
        /// </summary>
        PAPER_LETTER_EXTRA = 50,
        
        PAPER_LEGAL_EXTRA = 51,
        
        PAPER_TABLOID_EXTRA = 52,
        
        PAPER_A4_EXTRA = 53,
        
        PAPER_LETTER_TRANSVERSE = 54,
        
        PAPER_A4_TRANSVERSE = 55,
        
        PAPER_LETTER_EXTRA_TRANSVERSE = 56,
        
        PAPER_A_PLUS = 57,
        
        PAPER_B_PLUS = 58,
        
        PAPER_LETTER_PLUS = 59,
        
        PAPER_A4_PLUS = 60,
        
        PAPER_A5_TRANSVERSE = 61,
        
        PAPER_B5_TRANSVERSE = 62,
        
        PAPER_A3_EXTRA = 63,
        
        PAPER_A5_EXTRA = 64,
        
        PAPER_B5_EXTRA = 65,
        
        PAPER_A2 = 66,
        
        PAPER_A3_TRANSVERSE = 67,
        
        PAPER_A3_EXTRA_TRANSVERSE = 68,
        
        PAPER_DBL_JAPANESE_POSTCARD = 69,
        
        PAPER_A6 = 70,
        
        PAPER_JENV_KAKU2 = 71,
        
        PAPER_JENV_KAKU3 = 72,
        
        PAPER_JENV_CHOU3 = 73,
        
        PAPER_JENV_CHOU4 = 74,
        
        PAPER_LETTER_ROTATED = 75,
        
        PAPER_A3_ROTATED = 76,
        
        PAPER_A4_ROTATED = 77,
        
        PAPER_A5_ROTATED = 78,
        
        PAPER_B4_JIS_ROTATED = 79,
        
        PAPER_B5_JIS_ROTATED = 80,
        
        PAPER_JAPANESE_POSTCARD_ROTATED = 81,
        
        PAPER_DBL_JAPANESE_POSTCARD_ROTATED = 82,
        
        PAPER_A6_ROTATED = 83,
        
        PAPER_JENV_KAKU2_ROTATED = 84,
        
        PAPER_JENV_KAKU3_ROTATED = 85,
        
        PAPER_JENV_CHOU3_ROTATED = 86,
        
        PAPER_JENV_CHOU4_ROTATED = 87,
        
        PAPER_B6_JIS = 88,
        
        PAPER_B6_JIS_ROTATED = 89,
        
        PAPER_12X11 = 90,
        
        PAPER_JENV_YOU4 = 91,
        
        PAPER_JENV_YOU4_ROTATED = 92,
        
        PAPER_P16K = 93,
        
        PAPER_P32K = 94,
        
        PAPER_P32KBIG = 95,
        
        PAPER_PENV_1 = 96,
        
        PAPER_PENV_2 = 97,
        
        PAPER_PENV_3 = 98,
        
        PAPER_PENV_4 = 99,
        
        PAPER_PENV_5 = 100,
        
        PAPER_PENV_6 = 101,
        
        PAPER_PENV_7 = 102,
        
        PAPER_PENV_8 = 103,
        
        PAPER_PENV_9 = 104,
        
        PAPER_PENV_10 = 105,
        
        PAPER_P16K_ROTATED = 106,
        
        PAPER_P32K_ROTATED = 107,
        
        PAPER_P32KBIG_ROTATED = 108,
        
        PAPER_PENV_1_ROTATED = 109,
        
        PAPER_PENV_2_ROTATED = 110,
        
        PAPER_PENV_3_ROTATED = 111,
        
        PAPER_PENV_4_ROTATED = 112,
        
        PAPER_PENV_5_ROTATED = 113,
        
        PAPER_PENV_6_ROTATED = 114,
        
        PAPER_PENV_7_ROTATED = 115,
        
        PAPER_PENV_8_ROTATED = 116,
        
        PAPER_PENV_9_ROTATED = 117,
        
        PAPER_PENV_10_ROTATED = 118,
    }
    
    public enum ENUM_PAGE_ORIENTATION {
        
        ORIENT_PORTRAIT = 1,
        
        ORIENT_LANDSCAPE = 2,
    }

    public enum ENUM_PCD_COMMENT_TYPES {
        
        PCD_COMMENT_OPER = 0,
        
        PCD_COMMENT_REPORT = 1,
        
        PCD_COMMENT_INPUT = 2,
        
        PCD_COMMENT_DOCUMENTATION = 3,
        
        PCD_COMMENT_YESNO = 4,
        
        PCD_COMMENT_READOUT = 5,
    }
    
    /// <summary>
    /// Starts at 1, so an unassigned result of this type holds 0, which names no outcome.
    /// </summary>
    public enum ENUM_PCDMSG_RETVALS {
        
        PCDMSG_OK = 1,
        
        PCDMSG_CANCEL = 2,
        
        PCDMSG_ABORT = 3,
        
        PCDMSG_RETRY = 4,
        
        PCDMSG_IGNORE = 5,
        
        PCDMSG_YES = 6,
        
        PCDMSG_NO = 7,
    }
    
    /// <summary>
    /// Button sets occupy 0 to 5, icons use multiples of 16, and the default-button entries are 256
    /// and 512. Because these groups sit in separate ranges, OR-ing one member from each gives a
    /// distinct number, for example MSGTYP_YESNO | MSGTYP_ICONQUESTION = 4 | 32 = 36. The enum has
    /// no Flags attribute, so such a combination prints as 36 rather than as names.
    /// </summary>
    public enum ENUM_PCDMSG_TYPES {
        
        MSGTYP_OK = 0,
        
        MSGTYP_OKCANCEL = 1,
        
        MSGTYP_ABORTRETRYIGNORE = 2,
        
        MSGTYP_YESNOCANCEL = 3,
        
        MSGTYP_YESNO = 4,
        
        MSGTYP_RETRY_CANCEL = 5,
        
        MSGTYP_ICONHAND = 16,
        
        MSGTYP_ICONQUESTION = 32,
        
        /// <summary>
        /// 48 equals MSGTYP_ICONHAND | MSGTYP_ICONQUESTION (16 | 32), so the icon values are not
        /// independent bits. A test of (value &amp; 16) != 0 is true for 48 as well as for 16.
        /// </summary>
        MSGTYP_ICONEXCLAMATION = 48,
        
        MSGTYP_ICONASTERISK = 64,
        
        MSGTYP_DEFBUTTON2 = 256,
        
        MSGTYP_DEFBUTTON3 = 512,
    }
    
    /// <summary>
    /// Used as the Draft parameter type of SetPrintOptions and SetPrintOptionsEx above. Whatever
    /// the member names suggest, a draft setting is passed as DMIS_OFF (0) or DMIS_ON (1).
    /// </summary>
    public enum ENUM_PCD_ON_OFF {
        
        DMIS_OFF = 0,
        
        DMIS_ON = 1,
    }
    
    public enum ENUM_PCD_STAT_TYPES {
        
        PCD_STATS_OFF = 0,
        
        PCD_STATS_ON = 1,
        
        PCD_STATS_TRANSFER = 2,
        
        PCD_STATS_UPDATE = 3,
        
        PCD_STATS_DATABASE = 4,
        
        PCD_STATS_RECORD = 5,
    }
    
    /// <summary>
    /// Each name at value v has the opposite-side name at v + 3 (TOP 0 and BOTTOM 3, RIGHT 1 and
    /// LEFT 4, BACK 2 and FRONT 5). So (v + 3) % 6 maps any member to its opposite: 4 gives 7 % 6 =
    /// 1, which is LEFT to RIGHT.
    /// </summary>
    public enum ENUM_PLANE_TYPE {
        
        PLANE_TOP = 0,
        
        PLANE_RIGHT = 1,
        
        PLANE_BACK = 2,
        
        PLANE_BOTTOM = 3,
        
        PLANE_LEFT = 4,
        
        PLANE_FRONT = 5,
    }
    
    /// <summary>
    /// Theoretical entries are 0 and 1 and measured entries are 2 and 3, with each vector entry
    /// odd. DEVIATION_INFO (4) has no paired vector value.
    /// </summary>
    public enum ENUM_POINT_INFO_TYPES {
        
        THEO_POINT_INFO = 0,
        
        THEO_VECTOR_INFO = 1,
        
        MEAS_POINT_INFO = 2,
        
        MEAS_VECTOR_INFO = 3,
        
        DEVIATION_INFO = 4,
    }
    
    /// <summary>
    /// SUCCESS is the only zero value, so comparing a result with 0 separates success from the
    /// three failure cases.
    /// </summary>
    public enum ENUM_PRESS_BUTTON_RESULTS {
        
        SUCCESS = 0,
        
        BUTTON_NOT_AVAILABLE = 1,
        
        DIALOG_ALREADY_CLOSED = 2,
        
        DIALOG_NOT_FOUND = 3,
    }
    
    public enum ENUM_QUAL_CREATE_REPLACE {
        
        CREATE_NEW_MAP = 0,
        
        REPLACE_CLOSET_MAP = 1,
    }
    
    public enum ENUM_RELEASE_TYPE {
        
        RT_QA = 0,
        
        RT_RELEASE_CANDIDATE = 1,
        
        RT_RELEASE = 2,
        
        RT_CUSTOM = 3,
    }
    
    /// <summary>
    /// Declaration order is not numeric order. Enum.GetValues returns members sorted by value, so
    /// iterating it starts at 19100 and does not follow the listing below.
    /// </summary>
    public enum ENUM_REPORT_TEMPLATE_OBJECTS {
        
        ID_HOB_TEXT = 60448,
        
        ID_HOB_TEXT_RT = 60449,
        
        ID_HOB_LINE = 60450,
        
        ID_HOB_POLYLINE = 60472,
        
        ID_HOB_BORDER = 60473,
        
        ID_HOB_ARC = 60478,
        
        /// <summary>
        /// 60471 is declared after ID_HOB_ARC (60478) but sorts between ID_HOB_BITMAP (60462) and
        /// ID_HOB_POLYLINE (60472).
        /// </summary>
        ID_HOB_CIRCLE = 60471,
        
        ID_HOB_BITMAP = 60462,
        
        ID_HOB_PTR = 60459,
        
        ID_HOB_GAUGE = 60452,
        
        ID_HOB_GRAPH = 60458,
        
        ID_HOB_PCD_TEXT_REPORT_OBJECT = 26515,
        
        ID_HOB_PCD_CAD_REPORT_OBJECT = 26514,
        
        ID_HOB_PCD_COMMAND_TEXT_OB = 26324,
        
        ID_HOB_PCD_GRID_CTRL_OB = 19100,
        
        ID_HOB_PCD_LEADERLINE_OB = 19101,
        
        ID_HOB_PCD_DIMCOLOR_OB = 19102,
        
        ID_HOB_PCD_ANALWIN_OB = 19104,
        
        ID_HOB_CADIMAGEOBJECT_OB = 19105,
        
        ID_HOB_PCD_SPC_CHART_OB = 26619,
        
        ID_HOB_PCD_LABEL_OB = 26603,
    }
    
    public enum ENUM_RMEAS_MODE {
        
        RMEAS_NORMAL = 0,
        
        RMEAS_ABSOLUTE = 1,
    }
    
    /// <summary>
    /// Shares the numbers 0 and 1 with ENUM_RMEAS_MODE but is a distinct type, so moving between
    /// them needs a cast. The cast keeps the number, not the name: RMEAS_ABSOLUTE (1) becomes
    /// RMEAS_DEFAULT.
    /// </summary>
    public enum ENUM_RMEAS_MODE_NEW {
        
        RMEAS_LEGACY = 0,
        
        RMEAS_DEFAULT = 1,
    }
    
    public enum ENUM_SCAN_INOUT_TYPES {
        
        SCAN_INNER = 0,
        
        SCAN_OUTER = 1,
        
        SCAN_PLANAR = 2,
    }
    
    public enum ENUM_STAT_NAME_TYPES {
        
        PCD_STAT_DIM_NAME = 0,
        
        PCD_STAT_FEAT_NAME = 1,
    }
    
    /// <summary>
    /// Shape values 0, 1, 2 and 4 recur with 16 added for the analog group and 32 added for the
    /// fixed group. For example, TIP_FIXED_SHANK is 32 + 2 = 34, and 34 &amp; 15 = 2 recovers
    /// TIP_SHANK. There is no shape 3, and no Flags attribute is applied.
    /// </summary>
    public enum ENUM_TIPTYPES {
        
        TIP_BALL = 0,
        
        TIP_DISK = 1,
        
        TIP_SHANK = 2,
        
        TIP_OPTIC = 4,
        
        TIP_ANALOG_BALL = 16,
        
        TIP_ANALOG_DISK = 17,
        
        TIP_ANALOG_SHANK = 18,
        
        TIP_ANALOG_OPTIC = 20,
        
        TIP_FIXED_BALL = 32,
        
        TIP_FIXED_DISK = 33,
        
        TIP_FIXED_SHANK = 34,
        
        TIP_FIXED_OPTIC = 36,
        
        /// <summary>
        /// From 64 upward, each member is a single bit with no shape variants, so masking with 15
        /// gives 0, which is TIP_BALL, for all four of them.
        /// </summary>
        TIP_SP600 = 64,
        
        TIP_WB_OPTIC = 128,
        
        TIP_INFINIT_ARM = 256,
        
        TIP_SLAVE = 512,
    }
    
    public enum ENUM_TOOL_MOVED {
        
        TOOL_MOVED_NO = 0,
        
        TOOL_MOVED_YES = 1,
        
        TOOL_MOVED_ASK = 2,
    }
    
    /// <summary>
    /// In these four values, bit 0 is set exactly for the ROTATE_ONLY variants (1 and 3), and bit 1
    /// is set exactly for the MAJOR_MINOR_THIRD variants (2 and 3).
    /// </summary>
    public enum ENUM_TRANSFORMATION_TYPES {
        
        ROTATE_AND_TRANSLATE = 0,
        
        ROTATE_ONLY = 1,
        
        MAJOR_MINOR_THIRD_ROT_AND_TRANS = 2,
        
        MAJOR_MINOR_THIRD_ROTATE_ONLY = 3,
    }
    
    public enum ENUM_VISION_TARGET_EDGE_SELECTION {
        
        VISION_TES_DOMINANT_EDGE = 0,
        
        VISION_TES_NEAREST_NOMINAL_EDGE = 1,
        
        VISION_TES_MATCHING_EDGE = 2,
        
        VISION_TES_SPECIFIED_EDGE = 3,
    }
    
    /// <summary>
    /// The numeric value is a position in the list, not the distance itself. VISION_TFR_10MM has
    /// value 7, so converting a member to millimetres needs a lookup, not a cast.
    /// </summary>
    public enum ENUM_VISION_TARGET_FOCUS_RANGE {
        
        VISION_TFR_TENTHMM = 0,
        
        VISION_TFR_HALFMM = 1,
        
        VISION_TFR_1MM = 2,
        
        VISION_TFR_2MM = 3,
        
        VISION_TFR_3MM = 4,
        
        VISION_TFR_4MM = 5,
        
        VISION_TFR_5MM = 6,
        
        VISION_TFR_10MM = 7,
        
        VISION_TFR_20MM = 8,
        
        VISION_TFR_50MM = 9,
    }
    
    /// <summary>
    /// Values rise with the density named, so &lt; and &gt; comparisons between members follow the
    /// order from NONE (0) to HIGH (3).
    /// </summary>
    public enum ENUM_VISION_TARGET_POINT_DENSITY {
        
        VISION_TPD_NONE = 0,
        
        VISION_TPD_LOW = 1,
        
        VISION_TPD_NORMAL = 2,
        
        VISION_TPD_HIGH = 3,
    }
    
    public enum ENUM_VISION_TARGET_TYPE {
        
        VISION_TARGET_TYPE_GAGE = 0,
        
        VISION_TARGET_TYPE_MANUAL_TARGET = 1,
        
        VISION_TARGET_TYPE_AUTOMATIC = 2,
        
        VISION_TARGET_TYPE_COMPARATOR = 3,
    }
    
    public enum ERRORMODES {
        
        ERROR_OFF = 0,
        
        ERROR_JUMPLABEL = 1,
        
        ERROR_SETVAR = 2,
        
        ERROR_SKIP = 3,
        
        /// <summary>
        /// ERROR_LASER_SKIP repeats the value 1 of ERROR_JUMPLABEL. A switch cannot have case
        /// labels for both, and converting 1 back to a name cannot tell them apart.
        /// </summary>
        ERROR_LASER_SKIP = 1,
    }
    
    public enum ERRORTYPES {
        
        ERROR_UNEXPECTED_HIT = 0,
        
        ERROR_MISSED_HIT = 1,
        
        ERROR_REFLECTOR_NOT_FOUND = 2,
        
        ERROR_EDGE_NOT_DETECTED = 3,
        
        ERROR_FOCUS_NOT_DETECTED = 4,
        
        ERROR_LASER_ERROR = 5,
    }
    
    public enum EVALUATION_TYPES {
        
        EVAL_NOMINALS = 1,
        
        EVAL_ACTUALS = 2,
        
        /// <summary>
        /// EVAL_BOTH equals EVAL_NOMINALS | EVAL_ACTUALS (1 | 2 = 3), so (value &amp; EVAL_ACTUALS)
        /// != 0 holds for both EVAL_ACTUALS and EVAL_BOTH.
        /// </summary>
        EVAL_BOTH = 3,
    }
}
