/*
 * Declares the dual interface that FPRegisterClass implements. SetHost passes a BSTR,
 * NewRegistration takes an AIRegTargets value, and Add takes an IDispatch object and reports a
 * completion flag.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("B2E3D7A1-349D-11D3-8B4E-0090270750C4"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IFPRegister
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        AIErrors NewRegistration([In] AIRegTargets Target);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        AIErrors Add([In, MarshalAs(UnmanagedType.IDispatch)] object pPreReg, out bool pbDone);
    }
}
