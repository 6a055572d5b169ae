/*
 * Declares an IUnknown-only interface, so its two methods are bound by vtable order and not by
 * DispId. Init hands an interface pointer in, and Get hands one out.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("E4BB3270-1EC0-11D3-8B44-0090270750C4"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IDSPMgt
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Get([MarshalAs(UnmanagedType.IUnknown)] out object ppUnk);
    }
}
