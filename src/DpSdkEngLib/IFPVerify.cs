/*
 * Declares the dual interface that FPVerifyClass implements. SetHost takes a BSTR, and Compare
 * takes two IDispatch objects and returns five results through in/out parameters.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("B2E3D7A0-349D-11D3-8B4E-0090270750C4"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IFPVerify
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        /// <summary>
        /// Each result is ref rather than out, so the caller's starting values are marshaled to the
        /// server before being replaced.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors Compare([In, MarshalAs(UnmanagedType.IDispatch)] object RegTemplate, [In, MarshalAs(UnmanagedType.IDispatch)] object VerTemplate, [In, Out] ref bool VerifyOk, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Score, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Threshold, [In, Out] ref bool LearnDone, [In, Out] ref AISecureModeMask Security);
    }
}
