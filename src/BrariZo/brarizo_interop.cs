/*
 * Declares the late-bound COM interface __ElneNor, whose thirteen members are reached only through
 * IDispatch by their DispId numbers, along with delegate types that repeat the parameter lists of
 * nine of those members. Every argument is passed by reference with In and Out, so any value the
 * callee writes back is copied to the caller. Neither the interface nor the delegates hold state,
 * and nothing here requires calls in a particular order.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace BrariZo
{
    /// <summary>
    /// FDispatchable marks the interface as derived from IDispatch, FHidden keeps it out of object
    /// browsers and FNonExtensible says no members are added at run time; with ComImport the Guid
    /// must equal the interface identifier known to COM, or casting a COM object to this interface
    /// fails.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("31DD8E2A-5909-428B-AD23-A5457BD6F4C4")]
    [ComImport]
    public interface __ElneNor
    {
        /// <summary>
        /// Calls are dispatched by DispId, not by name or declaration order, so each number must
        /// match the COM side; PreserveSig keeps the signature as written instead of turning a
        /// failing HRESULT into an exception, and InternalCall leaves the body to the runtime's COM
        /// stub.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Error([In] [Out] ref int Code, 
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Description, 
            [In] [Out] ref byte State);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        void Warning([In] [Out] ref int Code, 
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Description);

        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Disabled([In] [Out] ref byte State, 
            [In] [Out] ref byte Operation, 
            [In] [Out] ref int CurrentValue);

        /// <summary>
        /// Both strings are marshaled as BSTRs in each direction, so a string replaced by the
        /// callee comes back as a new managed string.
        /// </summary>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void LowLevel([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string ValuesInfo, 
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string LevelsInfo);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ProtectedValueNote([In] [Out] ref int Value, 
            [In] [Out] ref int PayoutNeeds, 
            [In] [Out] ref int TotalChange, 
            [In] [Out] ref byte Operation);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ValueIN([In] [Out] ref int CurrentValue, 
            [In] [Out] ref int Target, 
            [In] [Out] ref byte Operation);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(7)]
        void ValueOUT([In] [Out] ref int CurrentValue, 
            [In] [Out] ref int Target, 
            [In] [Out] ref byte Operation);

        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ValueToCashBox([In] [Out] ref int CurrentValue, 
            [In] [Out] ref int Target, 
            [In] [Out] ref byte Operation);

        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ProcessInterrupted([In] [Out] ref byte State, 
            [In] [Out] ref int Value, 
            [In] [Out] ref int Target, 
            [In] [Out] ref byte Operation);

        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MaxCoinsWarning([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string ValuesInfo, 
            [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string NumberInfo);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        void StateChange([In] [Out] ref byte CurrentState, 
            [In] [Out] ref byte OldState);

        /// <summary>
        /// Takes no arguments, so the DispId alone identifies the call.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PropertiesChangedRemotely();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        void NoteHeldInBezel([In] [Out] ref bool NotePresent);
    }

    /// <summary>
    /// ComVisible(false) keeps these delegates out of any type library; each delegate's parameters,
    /// including ref and In/Out, match the interface member whose name appears in its suffix, so a
    /// handler sees the same marshaled values.
    /// </summary>
    [ComVisible(false)]
    public delegate void __ElneNor_PropertiesChangedRemotelyEventHandler();
    [ComVisible(false)]
    public delegate void __ElneNor_NoteHeldInBezelEventHandler([In] [Out] ref bool NotePresent);
    [ComVisible(false)]
    public delegate void __ElneNor_ProcessInterruptedEventHandler([In] [Out] ref byte State, [In] [Out] ref int Value, [In] [Out] ref int Target, [In] [Out] ref byte Operation);
    [ComVisible(false)]
    public delegate void __ElneNor_ProtectedValueNoteEventHandler([In] [Out] ref int Value, [In] [Out] ref int PayoutNeeds, [In] [Out] ref int TotalChange, [In] [Out] ref byte Operation);
    [ComVisible(false)]
    public delegate void __ElneNor_ValueToCashBoxEventHandler([In] [Out] ref int CurrentValue, [In] [Out] ref int Target, [In] [Out] ref byte Operation);
    [ComVisible(false)]
    public delegate void __ElneNor_ValueOUTEventHandler([In] [Out] ref int CurrentValue, [In] [Out] ref int Target, [In] [Out] ref byte Operation);
    [ComVisible(false)]
    public delegate void __ElneNor_ValueINEventHandler([In] [Out] ref int CurrentValue, [In] [Out] ref int Target, [In] [Out] ref byte Operation);
    [ComVisible(false)]
    public delegate void __ElneNor_StateChangeEventHandler([In] [Out] ref byte CurrentState, [In] [Out] ref byte OldState);
    /// <summary>
    /// Matches the Disabled member with DispId 3 argument for argument: two bytes, then an int.
    /// </summary>
    [ComVisible(false)]
    public delegate void __ElneNor_DisabledEventHandler([In] [Out] ref byte State, [In] [Out] ref byte Operation, [In] [Out] ref int CurrentValue);
}
