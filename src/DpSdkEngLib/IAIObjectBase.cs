/*
 * Declares the base dual interface, with Import at DispId 6 and Export at DispId 7, both taking
 * VARIANTs. The sample and template interfaces redeclare both methods.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("7E208122-1E18-11D3-8B44-0090270750C4"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IAIObjectBase
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
    }
}
