namespace OposCashChanger_1_10_Lib
{

    using System.Runtime.InteropServices;
    using System;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    ///_IOPOSCashChangerEvents Interface
    /// </summary>
    [Guid("CCB90033-B81E-11D2-AB74-0040054C3719")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface _IOPOSCashChangerEvents
    {
        
        /// <summary>
        ///DataEvent Method
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataEvent([In()] int Status);
        
        /// <summary>
        ///DirectIOEvent Method
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DirectIOEvent([In()] int EventNumber, [In()] [Out()] ref int pData, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string pString);
        
        /// <summary>
        ///StatusUpdateEvent Method
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void StatusUpdateEvent([In()] int Data);
    }
    
    /// <summary>
    ///_IOPOSCashChangerEvents Event Interface
    /// </summary>
    [ComVisible(false)]
    public delegate void _IOPOSCashChangerEvents_DataEventEventHandler([In()] int Status);
    
    /// <summary>
    ///_IOPOSCashChangerEvents Event Interface
    /// </summary>
    [ComVisible(false)]
    public delegate void _IOPOSCashChangerEvents_StatusUpdateEventEventHandler([In()] int Data);
}
