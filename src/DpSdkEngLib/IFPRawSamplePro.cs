/*
 * Has no InterfaceType attribute, which the runtime treats as dual by default. Its three methods
 * mirror FPRawSampleProClass, which implements it.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("B2E3D7A3-349D-11D3-8B4E-0090270750C4"), ComImport]
    public interface IFPRawSamplePro
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        /// <summary>
        /// pRawSample goes in as IDispatch, and the converted object comes back through the out
        /// parameter as IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        AIErrors Convert([In, MarshalAs(UnmanagedType.IDispatch)] object pRawSample, [MarshalAs(UnmanagedType.IDispatch)] out object ppSample);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        AIErrors SetNonce([In, MarshalAs(UnmanagedType.Struct)] object Nonce);
    }
}
