/*
 * Wraps a creatable COM object. Each method forwards to IFPRegister and returns an AIErrors value,
 * while a failing HRESULT surfaces as COMException.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate), Guid("C41F2361-0CE3-11D4-87D7-0050DA196853"), ClassInterface(ClassInterfaceType.None)]
    public class FPRegisterClass : IFPRegister, FPRegister
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern AIErrors NewRegistration([In] AIRegTargets Target);
        /// <summary>
        /// pbDone comes back as a VARIANT_BOOL converted to bool, and the caller reads it after
        /// each Add.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        public virtual extern AIErrors Add([In, MarshalAs(UnmanagedType.IDispatch)] object pPreReg, out bool pbDone);
    }
}
