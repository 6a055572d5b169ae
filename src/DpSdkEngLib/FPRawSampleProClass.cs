/*
 * Wraps a creatable COM object whose Convert takes one IDispatch object and returns another
 * through an out parameter. SetHost passes a BSTR and SetNonce passes a VARIANT.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("B2E3D7A5-349D-11D3-8B4E-0090270750C4"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class FPRawSampleProClass : IFPRawSamplePro, FPRawSamplePro
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        /// <summary>
        /// A failing HRESULT from Convert is raised as COMException, so ppSample is meaningful only
        /// when the call returns normally.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern AIErrors Convert([In, MarshalAs(UnmanagedType.IDispatch)] object pRawSample, [MarshalAs(UnmanagedType.IDispatch)] out object ppSample);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern AIErrors SetNonce([In, MarshalAs(UnmanagedType.Struct)] object Nonce);
    }
}
