/*
 * Declares a COM dual callback interface whose twelve methods carry machine data. That data
 * includes positions as X, Y, Z with or without I, J, K, error messages, command codes, feature
 * IDs and types, an RMS value, and distances with a tolerance. Each method has a ComVisible(false)
 * delegate named after it with the same parameter list, so a managed method that matches one also
 * matches the other. Because the delegates are hidden from COM, they are usable only from managed
 * code.
 */
namespace PCDLRN {
    using System.Runtime.InteropServices;


    /// <summary>
    /// This interface has no DefaultMember, and every method returns void, so nothing flows back to
    /// whoever calls these methods.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.GuidAttribute("72555405-EC03-11D1-94C4-0060084043B5")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IMachineEvents {
        
        /// <summary>
        /// LearnHit, ExecuteHit, Readout and ExecuteManualScanHit all take the six doubles X, Y, Z,
        /// I, J, K. Only the DispId (1, 2, 5 or 6) tells them apart to a late-bound caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void LearnHit(double X, double Y, double Z, double I, double J, double K);
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ExecuteHit(double X, double Y, double Z, double I, double J, double K);
        
        /// <summary>
        /// The message text arrives as a BSTR together with an int ErrorType whose values this
        /// interface does not define.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ErrorMsg([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, int ErrorType);
        
        /// <summary>
        /// Code is a bare int; no enum gives it a type here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Command(int Code);
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Readout(double X, double Y, double Z, double I, double J, double K);
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ExecuteManualScanHit(double X, double Y, double Z, double I, double J, double K);
        
        /// <summary>
        /// FeatureID and FeatureType each pass a single BSTR, which is converted to a managed
        /// string on the way in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void FeatureID([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string fid);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void FeatureType([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ftype);
        
        /// <summary>
        /// The parameter shares the method's name. Inside an implementing method, the simple name
        /// RMS refers to the double parameter, not to the method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void RMS(double RMS);
        
        /// <summary>
        /// DistanceToTarget and DistanceToClosestCAD share the shape dX, dY, dZ, T, tol, so a
        /// handler written for one fits the other. Only DispId 10 or 11 tells them apart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DistanceToTarget(double dX, double dY, double dZ, double T, double tol);
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void DistanceToClosestCAD(double dX, double dY, double dZ, double T, double tol);
        
        /// <summary>
        /// Unlike Readout, this passes only X, Y and Z, with no I, J, K.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType=System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ReadoutExt(double X, double Y, double Z);
    }
    
    /// <summary>
    /// Matches Command(int Code). ComVisible(false) keeps this delegate from being exposed to COM.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_CommandEventHandler(int Code);
    
    /// <summary>
    /// Takes the same five doubles as the DistanceToTarget delegate below, but the two are distinct
    /// delegate types, so an instance of one cannot be assigned to the other.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_DistanceToClosestCADEventHandler(double dX, double dY, double dZ, double T, double tol);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_DistanceToTargetEventHandler(double dX, double dY, double dZ, double T, double tol);
    
    /// <summary>
    /// Keeps the BStr marshaling of ErrorMsg's Msg parameter, so the signature mirrors the
    /// interface method exactly.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_ErrorMsgEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Msg, int ErrorType);
    
    /// <summary>
    /// The ExecuteHit, ExecuteManualScanHit, LearnHit and Readout delegates all take their methods'
    /// six doubles, but as separate types they are not assignable to one another.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_ExecuteHitEventHandler(double X, double Y, double Z, double I, double J, double K);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_ExecuteManualScanHitEventHandler(double X, double Y, double Z, double I, double J, double K);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_FeatureIDEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string fid);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_FeatureTypeEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ftype);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_LearnHitEventHandler(double X, double Y, double Z, double I, double J, double K);
    
    /// <summary>
    /// Matches RMS(double RMS).
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_RMSEventHandler(double RMS);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_ReadoutEventHandler(double X, double Y, double Z, double I, double J, double K);
    
    /// <summary>
    /// Takes three doubles only, mirroring ReadoutExt rather than Readout.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void IMachineEvents_ReadoutExtEventHandler(double X, double Y, double Z);
}
