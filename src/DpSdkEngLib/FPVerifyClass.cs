/*
 * Wraps a creatable COM object whose Compare takes two IDispatch objects and fills five in/out
 * results. SetHost passes a BSTR.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None), Guid("C41F2360-0CE3-11D4-87D7-0050DA196853")]
    public class FPVerifyClass : IFPVerify, FPVerify
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        /// <summary>
        /// Each ref argument is sent in and may be overwritten: the bools travel as VARIANT_BOOL,
        /// Score and Threshold as VARIANTs, and Security as an enum.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern AIErrors Compare([In, MarshalAs(UnmanagedType.IDispatch)] object RegTemplate, [In, MarshalAs(UnmanagedType.IDispatch)] object VerTemplate, [In, Out] ref bool VerifyOk, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Score, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object Threshold, [In, Out] ref bool LearnDone, [In, Out] ref AISecureModeMask Security);
    }
}
