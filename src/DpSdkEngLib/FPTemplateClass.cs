/*
 * Wraps a creatable COM object that implements IFPTemplate and IDSPMgt. Constructing it activates
 * its CLSID and throws COMException if the CLSID is unregistered, and each call forwards to the
 * server.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("530E3D92-1E9B-11D3-8B44-0090270750C4"), ClassInterface(ClassInterfaceType.None)]
    public class FPTemplateClass : IFPTemplate, FPTemplate, IDSPMgt
    {
        /// <summary>
        /// DispIds 6 and 7 match IAIObjectBase, so late-bound callers reach the same Import and
        /// Export whichever interface they use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        public virtual extern AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.IUnknown)] object pUnk);
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Get([MarshalAs(UnmanagedType.IUnknown)] out object ppUnk);
    }
}
