/*
 * Declares an interface marked dual but given only FDispatchable type flags. Apart from SecureMode
 * its methods carry no DispId, so early-bound calls match them by vtable order and late-bound
 * calls match them by name.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("7B868EA0-1BA8-11D4-87DF-0050DA196853")]
    public interface IFPOperBaseX
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetHost([In, MarshalAs(UnmanagedType.BStr)] string vHost);
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors CreateOp();
        /// <summary>
        /// Run's VARIANT parameter is Optional, so C# callers may omit it and Type.Missing is
        /// passed in its place.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors Run([In, MarshalAs(UnmanagedType.Struct), Optional] object Val);
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors Cancel();
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetDevicePriority([In] AIDevPriorities Priority, [In] int hWnd);
        [MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SelectDevice([In, MarshalAs(UnmanagedType.BStr)] string serNum);
        /// <summary>
        /// SecureMode is a property, so it takes two vtable slots after SelectDevice, with get
        /// before set.
        /// </summary>
        [DispId(7)]
        AISecureModeMask SecureMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
    }
}
