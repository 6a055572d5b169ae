/*
 * Extends IAIObjectBase and redeclares Import and Export with new. A COM interop interface must
 * list inherited members itself so that their vtable slots are laid out first and in order.
 */
namespace DpSdkEngLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable), Guid("19D71DB0-0A80-11D4-87D4-0050DA196853"), InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface IFPRawSample : IAIObjectBase
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        new AIErrors Import([In, MarshalAs(UnmanagedType.Struct)] object Val);
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        new AIErrors Export([In, Out, MarshalAs(UnmanagedType.Struct)] ref object pVal);
    }
}
