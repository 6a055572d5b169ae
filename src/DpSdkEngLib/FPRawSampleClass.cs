/*
 * Wraps a creatable COM object. Constructing the class activates its registered CLSID, and each
 * extern member forwards through the runtime wrapper to the same-named method of an interface it
 * implements.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("407964E0-0F1F-11D4-87D7-0050DA196853"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class FPRawSampleClass : IFPRawSample, FPRawSample, IDSPMgt
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        public virtual extern AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
        /// <summary>
        /// There is no DispId here because IDSPMgt is IUnknown-only, so Init and Get are bound by
        /// vtable slot rather than by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Get([MarshalAs(UnmanagedType.IUnknown)] out object ppUnk);
    }
}
