/*
 * Declares a dual interface with one method that returns a VARIANT. That value has the same
 * marshaled form as the Nonce parameter that the SetNonce methods accept.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("AAB16870-326D-11D4-87E1-0050DA196853")]
    public interface IDPDataSecurity
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GenerateNonce();
    }
}
