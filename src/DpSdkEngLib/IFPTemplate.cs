/*
 * Extends IAIObjectBase for FPTemplateClass by redeclaring Import and Export. Without these
 * redeclarations the interop interface would have no vtable slots for them.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("530E3D90-1E9B-11D3-8B44-0090270750C4")]
    public interface IFPTemplate : IAIObjectBase
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        new AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        new AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
    }
}
