// Declarations this type library's files lack, written from what they and their callers
// (Perifericos) name: the result and option enumerations, the co-class interfaces, and the
// device list and feature extractor classes.
// Member values are in the callers' order; the fingerprint reader behind the library is a device
// that can't be had here, and nothing of it runs.
namespace DpSdkEngLib
{
    using System.Runtime.InteropServices;

    public enum AIErrors
    {
        Err_OK = 0
    }

    public enum AISampleQuality
    {
        Sq_Good = 0,
        Sq_LowContrast,
        Sq_NoCentralRegion,
        Sq_None,
        Sq_NotEnoughFtr,
        Sq_TooDark,
        Sq_TooLight,
        Sq_TooNoisy
    }

    public enum AIDevPriorities
    {
        Dp_StdPriority = 0
    }

    public enum AITemplateTypes
    {
        Tt_PreRegistration = 0,
        Tt_Verification
    }

    public enum AIRegTargets
    {
        Rt_Verify = 0
    }

    public enum AIOrientation
    {
        Or_Portrait = 0
    }

    public enum AISecureModeMask
    {
    }

    [ComImport, Guid("19D71DB0-0A80-11D4-87D7-0050DA196853"), CoClass(typeof(FPRawSampleClass))]
    public interface FPRawSample : IFPRawSample
    {
    }

    [ComImport, Guid("B2E3D7A3-349D-11D3-8B4E-0090270750C4"), CoClass(typeof(FPRawSampleProClass))]
    public interface FPRawSamplePro : IFPRawSamplePro
    {
    }

    [ComImport, Guid("B2E3D7A1-349D-11D3-8B4E-0090270750C4"), CoClass(typeof(FPRegisterClass))]
    public interface FPRegister : IFPRegister
    {
    }

    [ComImport, Guid("48CA5790-1E9E-11D3-8B44-0090270750C4"), CoClass(typeof(FPSampleClass))]
    public interface FPSample : IFPSample
    {
    }

    [ComImport, Guid("530E3D90-1E9B-11D3-8B44-0090270750C4"), CoClass(typeof(FPTemplateClass))]
    public interface FPTemplate : IFPTemplate
    {
    }

    [ComImport, Guid("B2E3D7A0-349D-11D3-8B4E-0090270750C4"), CoClass(typeof(FPVerifyClass))]
    public interface FPVerify : IFPVerify
    {
    }

    [ComImport, Guid("AAADA241-2282-11D3-8B93-00104BB056F7")]
    public interface FPDevice : IFPDevice, _IFPDeviceEvents_Event
    {
    }

    // The device's events as .NET events (the source interface _IFPDeviceEvents).
    [ComVisible(false)]
    public interface _IFPDeviceEvents_Event
    {
        event _IFPDeviceEvents_SampleAcquiredEventHandler SampleAcquired;
    }

    [ComImport, Guid("DE38EC80-24E3-11D3-8B95-00104BB056F7"), CoClass(typeof(FPDevicesClass))]
    public interface FPDevices : IFPDevices
    {
        int Count { [DispId(1)] get; }
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object Item([In] int index);
    }

    [ComImport, Guid("B2E3D7A2-349D-11D3-8B4E-0090270750C4"), CoClass(typeof(FPFtrExClass))]
    public interface FPFtrEx : IFPFtrEx
    {
    }

    // The readers attached to this machine. The library's own co-class finds them through its
    // COM server, which is not here: the list holds none, and the caller reports "no reader".
    public class FPDevicesClass : FPDevices
    {
        readonly System.Collections.Generic.List<FPDevice> devices = new System.Collections.Generic.List<FPDevice>();
        public virtual int Count => devices.Count;
        // Numbered from 1, as the caller reads it.
        public virtual object Item(int index) => devices[index - 1];
        public virtual object Device(string serNum) => null; // no reader of that number here
        public virtual System.Collections.IEnumerator GetEnumerator() => devices.GetEnumerator();
    }

    // Feature extraction is done by the library's engine, which is not on this machine.
    public class FPFtrExClass : FPFtrEx
    {
        static System.NotSupportedException NoEngine() => new System.NotSupportedException("DigitalPersona engine not installed");
        public virtual AIErrors SetHost(string vHost) => throw NoEngine();
        public virtual AIErrors Process(object pSample, AITemplateTypes TemplType, out object ppTemplate, out AISampleQuality pQuality) => throw NoEngine();
        public virtual AIErrors SetNonce(object Nonce) => throw NoEngine();
    }

}
