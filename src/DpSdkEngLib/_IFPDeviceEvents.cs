/*
 * Declares the device event dispinterface and one delegate per event with a matching signature.
 * The server raises events through IDispatch::Invoke, so DispIds 1 to 4, not member order, decide
 * which method receives each call.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The delegates are ComVisible(false), so they are not exposed to COM clients.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IFPDeviceEvents_ErrorEventHandler([In] int errcode);
    [ComVisible(false)]
    public delegate void _IFPDeviceEvents_FingerLeavingEventHandler();
    [ComVisible(false)]
    public delegate void _IFPDeviceEvents_FingerTouchingEventHandler();
    [ComVisible(false)]
    public delegate void _IFPDeviceEvents_SampleAcquiredEventHandler([In, MarshalAs(UnmanagedType.IDispatch)] object pRawSample);

    [ComImport, Guid("11662592-21FE-11D3-A7FE-0040339F1317"), TypeLibType(TypeLibTypeFlags.FDispatchable), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _IFPDeviceEvents
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void FingerTouching();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void FingerLeaving();
        /// <summary>
        /// pRawSample arrives as an IDispatch object, matching the parameter of the SampleAcquired
        /// delegate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void SampleAcquired([In, MarshalAs(UnmanagedType.IDispatch)] object pRawSample);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void Error([In] int errcode);
    }
}
