/*
 * Declares the dual interface for one device. Early-bound calls go by vtable slot in declaration
 * order, so members must not be reordered, while late binding uses the DispIds shown.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("AAADA241-2282-11D3-8B93-00104BB056F7"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IFPDevice
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(23)]
        AIErrors SubScribe([In] AIDevPriorities prio, [In] int hWnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(24)]
        AIErrors UnSubScribe();
        [DispId(25), MethodImpl(MethodImplOptions.InternalCall)]
        AIErrors SetNonce([In, MarshalAs(UnmanagedType.Struct)] object Nonce);
        /// <summary>
        /// SetParameter and GetParameter key values by an int id and carry them as VARIANTs.
        /// GetParameter sends pValue in and may replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)]
        AIErrors SetParameter([In] int paramID, [In, MarshalAs(UnmanagedType.Struct)] object value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        AIErrors GetParameter([In] int paramID, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object pValue);
    }
}
