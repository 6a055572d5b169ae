/*
 * Wraps a creatable COM object with the same four-method shape as FPRawSampleClass. Import and
 * Export move data as VARIANTs, while Init and Get exchange raw IUnknown pointers through IDSPMgt.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("407964E1-0F1F-11D4-87D7-0050DA196853")]
    public class FPSampleClass : IFPSample, FPSample, IDSPMgt
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        /// <summary>
        /// pVal is in/out: the caller's VARIANT is sent to the server, and the server may replace
        /// it with the exported value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        public virtual extern AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Get([MarshalAs(UnmanagedType.IUnknown)] out object ppUnk);
    }
}
