/*
 * Declares the interface types that managed code holds for the COM server's objects. Each adds no
 * members and takes every member from the I-prefixed interface it extends. Where a CoClass
 * attribute names a class, C# lets `new` on the interface create that class, so `new CadModel()`
 * yields a CadModelClass object. Each Guid is the interface ID used when a COM object is cast to
 * that type. Application carries the same Guid as IApplication, so both casts query one ID, and
 * SpawnNewInstance in IApplication hands back an Application that is usable as IApplication
 * without a further cast.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;

    // Coclass interfaces: what a caller holds for each class PCDLRN.exe creates.
    [ComImport, Guid("6DD103A4-28C4-11D2-910D-00C04F796327"), CoClass(typeof(BasicScanClass))]
    public interface BasicScan : IBasicScan
    {
    }

    /// <summary>
    /// The same pattern holds for each interface up to ReportTemplate. `new BundledStation()`
    /// creates a BundledStationClass object and returns it typed as this interface, and every call
    /// on it resolves to a member of IBundledStation.
    /// </summary>
    [ComImport, Guid("163B287B-7A93-4922-942A-33B6369E5436"), CoClass(typeof(BundledStationClass))]
    public interface BundledStation : IBundledStation
    {
    }

    [ComImport, Guid("1A0EA100-B0A0-4F0F-9A57-7316B2692FF8"), CoClass(typeof(BundledStationsClass))]
    public interface BundledStations : IBundledStations
    {
    }

    [ComImport, Guid("708019DD-9211-40D6-AA5B-AACC08814146"), CoClass(typeof(CadModelClass))]
    public interface CadModel : ICadModel
    {
    }

    [ComImport, Guid("584D132E-E21E-4415-A698-3BBE30E891BD"), CoClass(typeof(CadPointsOnSurfaceClass))]
    public interface CadPointsOnSurface : ICadPointsOnSurface
    {
    }

    [ComImport, Guid("66A57E07-3E65-4855-86A9-5C09D402F3B8"), CoClass(typeof(CadPolyLinesOnSurfaceClass))]
    public interface CadPolyLinesOnSurface : ICadPolyLinesOnSurface
    {
    }

    [ComImport, Guid("01F079F1-0209-11D2-A88A-482A06000000"), CoClass(typeof(CadWindowClass))]
    public interface CadWindow : ICadWindow
    {
    }

    [ComImport, Guid("01F079F4-0209-11D2-A88A-482A06000000"), CoClass(typeof(CadWindowsClass))]
    public interface CadWindows : ICadWindows
    {
    }

    [ComImport, Guid("72555400-EC03-11D1-94C4-0060084043B5"), CoClass(typeof(EditWindowClass))]
    public interface EditWindow : IEditWindow
    {
    }

    [ComImport, Guid("E0E27082-61E8-4442-BB8F-DACAC26C9F04"), CoClass(typeof(ExecutedCommandsClass))]
    public interface ExecutedCommands : IExecutedCommands
    {
    }

    [ComImport, Guid("73655400-EC03-11D1-94C4-0060084043B5"), CoClass(typeof(ExecutionWindowClass))]
    public interface ExecutionWindow : IExecutionWindow
    {
    }

    [ComImport, Guid("FD022274-F973-4EFE-B501-820DE68643BB"), CoClass(typeof(LabelControlsClass))]
    public interface LabelControls : ILabelControls
    {
    }

    [ComImport, Guid("FC615129-17F1-4118-879C-B6DC39182860"), CoClass(typeof(LabelTemplateClass))]
    public interface LabelTemplate : ILabelTemplate
    {
    }

    [ComImport, Guid("C788B6D9-F58D-404F-9903-E0D75F641474"), CoClass(typeof(LabelTemplatesClass))]
    public interface LabelTemplates : ILabelTemplates
    {
    }

    /// <summary>
    /// Machine also extends IMachineEvents_Event, so one Machine reference reaches the members of
    /// both IMachine and that interface without any cast between them.
    /// </summary>
    [ComImport, Guid("72555404-EC03-11D1-94C4-0060084043B5"), CoClass(typeof(MachineClass))]
    public interface Machine : IMachine, IMachineEvents_Event
    {
    }

    [ComImport, Guid("72555407-EC03-11D1-94C4-0060084043B5"), CoClass(typeof(MachinesClass))]
    public interface Machines : IMachines
    {
    }

    [ComImport, Guid("112BE1A4-C99B-11D5-ACCD-004005A2DBB9"), CoClass(typeof(MasterSlaveDlgClass))]
    public interface MasterSlaveDlg : IMasterSlaveDialog
    {
    }

    [ComImport, Guid("AE84B3BC-577F-4FE9-BD35-8011A2C7C29D"), CoClass(typeof(NotificationSettingsClass))]
    public interface NotificationSettings : INotificationSettings
    {
    }

    [ComImport, Guid("DBEFFD8F-8633-11D3-8B56-00C04F796352"), CoClass(typeof(QualificationSettingsClass))]
    public interface QualificationSettings : IQualificationSettings
    {
    }

    [ComImport, Guid("D2D09820-9054-11DB-B76B-0002A5D5C51B"), CoClass(typeof(QuickStartClass))]
    public interface QuickStart : IQuickStart
    {
    }

    [ComImport, Guid("49DA44C0-C066-11DB-AEB0-0002A5D5C51B"), CoClass(typeof(QuickStartAddedCommandsClass))]
    public interface QuickStartAddedCommands : IQuickStartAddedCommands
    {
    }

    [ComImport, Guid("229F5360-9072-11DB-9350-0002A5D5C51B"), CoClass(typeof(QuickStartStepClass))]
    public interface QuickStartStep : IQuickStartStep
    {
    }

    [ComImport, Guid("D763AEA0-9071-11DB-B575-0002A5D5C51B"), CoClass(typeof(QuickStartStepsClass))]
    public interface QuickStartSteps : IQuickStartSteps
    {
    }

    [ComImport, Guid("9D974AC0-906B-11DB-BB4D-0002A5D5C51B"), CoClass(typeof(QuickStartTaskClass))]
    public interface QuickStartTask : IQuickStartTask
    {
    }

    [ComImport, Guid("D60EE92F-89A6-40EB-B790-345AA4477A16"), CoClass(typeof(ReadoutWindowClass))]
    public interface ReadoutWindow : IReadoutWindow
    {
    }

    [ComImport, Guid("E3A6908D-CB68-42EF-987C-A05B099EDD53"), CoClass(typeof(RegistrySettingClass))]
    public interface RegistrySetting : IRegistrySetting
    {
    }

    /// <summary>
    /// A RegistrySettings object can be made with `new`, and IApplication.GetRegistrySettings also
    /// returns one. Both paths give the same interface type, so callers handle the two alike.
    /// </summary>
    [ComImport, Guid("70031A72-A5AC-488D-B5A2-5488D06B6E9D"), CoClass(typeof(RegistrySettingsClass))]
    public interface RegistrySettings : IRegistrySettings
    {
    }

    [ComImport, Guid("33CE09F2-FFB4-4CBD-A906-0DFDD661CB3D"), CoClass(typeof(ReportControlClass))]
    public interface ReportControl : IReportControl
    {
    }

    [ComImport, Guid("87870BF7-ED5B-450B-A0EC-A848872134FA"), CoClass(typeof(ReportControlsClass))]
    public interface ReportControls : IReportControls
    {
    }

    [ComImport, Guid("709B1A9A-0E64-4255-A9AD-FC6F50508567"), CoClass(typeof(ReportDataClass))]
    public interface ReportData : IReportData
    {
    }

    [ComImport, Guid("49B8EF53-B14E-4A41-A88A-733C51964712"), CoClass(typeof(ReportTemplateClass))]
    public interface ReportTemplate : IReportTemplate
    {
    }

    // Coclass interfaces whose class no file declares.
    [ComImport, Guid("DBFA4CA8-C490-11D3-91B5-00C04F796327")]
    public interface Application : IApplication
    {
    }

    /// <summary>
    /// From here on no interface has a CoClass attribute, so `new Color()` and the like do not
    /// compile. Instances arrive only as results of calls, such as a PointData from
    /// IApplication.GetRegistryPoint.
    /// </summary>
    [ComImport, Guid("520416B6-026F-45AD-B4F7-4FD732E58CA2")]
    public interface Color : IColor
    {
    }

    [ComImport, Guid("DBFA4CA4-C490-11D3-91B5-00C04F796327")]
    public interface DmisMatrix : IDmisMatrix
    {
    }

    [ComImport, Guid("80328CB9-F862-45DE-B655-C0654B349D10")]
    public interface HOBPointInfo : IHOBPointInfo
    {
    }

    [ComImport, Guid("CF83D545-575C-41F5-A663-DB7EFD5C942C")]
    public interface PCDMessageBox : IPCDMessageBox
    {
    }

    /// <summary>
    /// Like Machine, PartProgram joins two bases, IPartProgram and IPartProgramEvents_Event. A
    /// single reference therefore carries the members of both.
    /// </summary>
    [ComImport, Guid("0699769F-B3D6-11D1-AF79-004005421EEC")]
    public interface PartProgram : IPartProgram, IPartProgramEvents_Event
    {
    }

    [ComImport, Guid("FCCF1ACA-FA24-11D1-94DC-0060084043B5")]
    public interface Tip : ITip
    {
    }

    [ComImport, Guid("E25251FE-27E8-4D8B-8852-98C9538A6061")]
    public interface Variable : IVariable
    {
    }

    [ComImport, Guid("FCCF1AC4-FA24-11D1-94DC-0060084043B5")]
    public interface probe : IProbe
    {
    }

    /// <summary>
    /// PointData extends IPoint rather than an interface of its own name.
    /// IApplication.GetRegistryPoint declares this type as its result.
    /// </summary>
    [ComImport, Guid("DBFA4CA7-C490-11D3-91B5-00C04F796327")]
    public interface PointData : IPoint
    {
    }

    /// <summary>
    /// The Guid is in lowercase hex. Guid parsing ignores case, so it names the same interface ID
    /// as its uppercase spelling would.
    /// </summary>
    [ComImport, Guid("f7aa5e3c-0b88-4a1c-adb7-382afe884894")]
    public interface VariableArray : IArray
    {
    }
}
