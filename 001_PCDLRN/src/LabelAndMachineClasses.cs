/*
 * Declares managed wrappers over COM objects for label controls, label templates, machines and two
 * machine-related dialogs, plus two move enums. Each class is a ComImport coclass whose extern
 * members have no managed body. The runtime routes every call to the COM object, so the Guid,
 * DispIds and signatures must match what the COM server registers. The collection classes expose
 * both Item and a DispId 0 _Item named as the default member, giving late-bound callers an
 * indexer-style path. MachineClass also raises COM events, which it lists through
 * ComSourceInterfaces.
 */
namespace PCDLRN
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    /// <summary>
    /// This is a dispatch-only interface, so calls are made late-bound through IDispatch by DispId
    /// rather than through a vtable. Both bounds come back as plain ints, and the element methods
    /// take a single int index.
    /// </summary>
    [ComImport, Guid("E25251FE-27E8-4D8B-8852-98C9538A6061"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface IVariable
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7), PreserveSig]
        int GetArrayUpperBound();
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        int GetArrayLowerBound();
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(9), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        Variable GetArrayIndexValue(int index);
        /// <summary>
        /// The outcome comes back only as the bool return, which a caller has to test to know
        /// whether the value was stored.
        /// </summary>
        [PreserveSig, DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        bool SetArrayIndexValue(int index, [MarshalAs(UnmanagedType.Interface)] Variable Variable);
    }

    /// <summary>
    /// DispId 0 marks _Item as the COM default member and DefaultMember names it for .NET, so
    /// late-bound code can index the collection directly. Item at DispId 1 takes the same VARIANT
    /// argument, so a string or a number can be passed. Remove returns an int rather than a bool.
    /// </summary>
    [Guid("F83B63E2-876F-4157-ABC4-1EC69703DE34"), DefaultMember("_Item"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport]
    public class LabelControlsClass : ILabelControls, LabelControls
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        public virtual extern object Item([MarshalAs(UnmanagedType.Struct)] object NameOrNumber);
        /// <summary>
        /// The four ints are passed through unchanged as Left, Top, Right, Bottom. The new object
        /// comes back as a raw IDispatch typed as object, so callers cast it to the interface they
        /// need.
        /// </summary>
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern object Add(ENUM_REPORT_TEMPLATE_OBJECTS ObjectType, int Left, int Top, int Right, int Bottom);
        [PreserveSig, DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Remove([MarshalAs(UnmanagedType.Struct)] object NameOrNumber);
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(0), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object _Item([MarshalAs(UnmanagedType.Struct)] object NameOrNumber);
    }

    /// <summary>
    /// Save and SaveAs report success as a bool, while Close returns nothing and gives the caller
    /// no status to check.
    /// </summary>
    [Guid("D7954947-6BB2-4576-B613-FB08D0F24668"), DefaultMember("_Name"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComImport, ClassInterface(ClassInterfaceType.None)]
    public class LabelTemplateClass : ILabelTemplate, LabelTemplate
    {
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        public virtual extern bool Save();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8), PreserveSig]
        public virtual extern bool SaveAs([MarshalAs(UnmanagedType.BStr)] string filename);
        [PreserveSig, DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Close();
    }

    /// <summary>
    /// Open, Add and both indexers return LabelTemplate marshaled as an interface pointer. Item and
    /// _Item differ only in DispId, 7 versus 0, and _Item is the default member.
    /// </summary>
    [Guid("D1B75762-12F4-43FF-917D-DEDBB93BA3BB"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), ComImport, DefaultMember("_Item")]
    public class LabelTemplatesClass : ILabelTemplates, LabelTemplates
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern LabelTemplate Open([MarshalAs(UnmanagedType.BStr)] string filename);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(6)]
        public virtual extern LabelTemplate Add();
        [return: MarshalAs(UnmanagedType.Interface)]
        [PreserveSig, MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        public virtual extern LabelTemplate Item([MarshalAs(UnmanagedType.Struct)] object NameOrNumber);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(0)]
        public virtual extern LabelTemplate _Item([MarshalAs(UnmanagedType.Struct)] object NameOrNumber);
    }

    /// <summary>
    /// Values start at 1 with no member for 0, so default(MOVEDIRECTION) and any unset field hold
    /// 0, which matches none of the named directions.
    /// </summary>
    public enum MOVEDIRECTION
    {
        PCD_CLOCKWISE = 1,
        PCD_COUNTERCLOCKWISE = 2,
        PCD_SHORTEST = 3
    }

    /// <summary>
    /// Values run from 90 to 94 in steps of one: 90, then 0x5b (91) through 0x5e (94). None is 0,
    /// so a default value matches no member. The numbers cross the COM boundary as they are, so
    /// changing one changes what the COM side receives.
    /// </summary>
    public enum MOVETYPE
    {
        PCD_CLEARPLANE = 90,
        PCD_INCREMENT = 0x5b,
        PCD_CIRCULAR = 0x5c,
        PCD_POINT = 0x5d,
        PCD_ROTAB = 0x5e
    }

    /// <summary>
    /// The ComSourceInterfaces string is a list of source interface names ended by two nulls. The
    /// runtime uses it to tie the extern events below to IMachineEvents, so subscribing to any of
    /// them advises a sink on the COM object.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("72555406-EC03-11D1-94C4-0060084043B5"), DefaultMember("_Name"), TypeLibType(TypeLibTypeFlags.FCanCreate), ComSourceInterfaces("PCDLRN.IMachineEvents\0\0")]
    public class MachineClass : IMachine, Machine, IMachineEvents_Event
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(6), PreserveSig, MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern VariableArray GetArray();
        /// <summary>
        /// GetArray returns the same VariableArray type these four parameters take. The command is
        /// picked by CommandNumber alone, and the bool return is the only success signal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7), PreserveSig]
        public virtual extern bool ExecuteCustomCommand(int CommandNumber, [MarshalAs(UnmanagedType.Interface)] VariableArray InputIntArray, [MarshalAs(UnmanagedType.Interface)] VariableArray InputDoubleArray, [MarshalAs(UnmanagedType.Interface)] VariableArray OutputIntArray, [MarshalAs(UnmanagedType.Interface)] VariableArray OutputDoubleArray);
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(10)]
        public virtual extern void InsertMovePoint();
        [PreserveSig, DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DeletePoint();
        [MethodImpl(MethodImplOptions.InternalCall), PreserveSig, DispId(12)]
        public virtual extern void PressDone();
        /// <summary>
        /// These are extern events: add and remove are supplied by the runtime through
        /// IMachineEvents_Event, so there is no backing delegate in this class to inspect or raise.
        /// </summary>
        public virtual extern event IMachineEvents_LearnHitEventHandler LearnHit;
        public virtual extern event IMachineEvents_ExecuteHitEventHandler ExecuteHit;
        public virtual extern event IMachineEvents_ErrorMsgEventHandler ErrorMsg;
        public virtual extern event IMachineEvents_CommandEventHandler Command;
        public virtual extern event IMachineEvents_ReadoutEventHandler Readout;
        public virtual extern event IMachineEvents_ExecuteManualScanHitEventHandler ExecuteManualScanHit;
        public virtual extern event IMachineEvents_FeatureIDEventHandler FeatureID;
        public virtual extern event IMachineEvents_FeatureTypeEventHandler FeatureType;
        public virtual extern event IMachineEvents_RMSEventHandler RMS;
        public virtual extern event IMachineEvents_DistanceToTargetEventHandler DistanceToTarget;
        public virtual extern event IMachineEvents_DistanceToClosestCADEventHandler DistanceToClosestCAD;
        public virtual extern event IMachineEvents_ReadoutExtEventHandler ReadoutExt;
    }

    /// <summary>
    /// Both lookups take NameorNum as a VARIANT, so a name string or a number can be passed; _Item
    /// at DispId 0 is the default member.
    /// </summary>
    [DefaultMember("_Item"), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("72555409-EC03-11D1-94C4-0060084043B5")]
    public class MachinesClass : IMachines, Machines
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall), PreserveSig]
        public virtual extern Machine Item([MarshalAs(UnmanagedType.Struct)] object NameorNum);
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0), PreserveSig]
        public virtual extern Machine _Item([MarshalAs(UnmanagedType.Struct)] object NameorNum);
    }

    /// <summary>
    /// Calibrate takes no input and reports its outcome as an int rather than a bool.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("112BE1A6-C99B-11D5-ACCD-004005A2DBB9")]
    public class MasterSlaveDlgClass : IMasterSlaveDialog, MasterSlaveDlg
    {
        [PreserveSig, DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern int Calibrate();
    }

    /// <summary>
    /// This is a single-member wrapper; ResetDevice takes no input and returns no result.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("0A111C9C-474E-4F5A-8AAF-7DF84CD398AC"), ComImport]
    public class NotificationSettingsClass : INotificationSettings, NotificationSettings
    {
        [PreserveSig, DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ResetDevice();
    }
}
