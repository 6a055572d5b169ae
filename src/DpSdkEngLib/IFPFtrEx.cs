/*
 * Declares a dual interface whose Process takes an IDispatch sample and a template type. It
 * returns both an IDispatch template and a quality value through out parameters.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("B2E3D7A2-349D-11D3-8B4E-0090270750C4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFPFtrEx
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        /// <summary>
        /// The server sets the out values; if it returns a failing HRESULT, the call throws
        /// COMException and those values should not be used.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        AIErrors Process([In, MarshalAs(UnmanagedType.IDispatch)] object pSample, [In] AITemplateTypes TemplType, [MarshalAs(UnmanagedType.IDispatch)] out object ppTemplate, out AISampleQuality pQuality);
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetNonce([In, MarshalAs(UnmanagedType.Struct)] object Nonce);
    }
}
