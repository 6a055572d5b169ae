/*
 * Exposes a COM object to managed code as a typed .NET interface. A caller casts a COM instance to
 * ElneNor___v2, and the runtime sends each call to the matching vtable slot or dispatch ID.
 * Connect takes the same five connection settings that the HostIP, HostPort, OfficePort,
 * ConnectionType and SecuritySeed properties expose. Most members return a byte result, and the
 * ErrorCode and ErrorDescription properties sit alongside them. Many members take ref parameters
 * that the COM side writes back into. The interface declares no fields, so all state lives in the
 * COM object.
 */
namespace BrariZo
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes a cast to this interface a QueryInterface for that IID. There
    /// is no InterfaceType attribute, so the interface is treated as dual and its member order must
    /// match the COM vtable exactly. Inserting or reordering a member shifts every later slot, and
    /// calls then land on the wrong native method.
    /// </summary>
    [ComImport, Guid("D49991E1-A865-41AB-B742-5678DAA3BF01"), TypeLibType((short) 0x10)]
    public interface ElneNor___v2
    {
        /// <summary>
        /// Read back as a 16-bit signed short while Connect takes the port as an int, so a port
        /// above 32767, for example 40000, comes back as a negative number.
        /// </summary>
        [DispId(0x680301f4)]
        short HostPort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f4)] get; }
        [DispId(0x680301f3)]
        string HostIP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f3)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x680301f2)]
        short OfficePort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f2)] get; }
        [DispId(0x680301f1)]
        ConnTypes ConnectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f1)] get; }
        [DispId(0x680301f0)]
        int SecuritySeed { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f0)] get; }
        /// <summary>
        /// IndexerName makes COM and other .NET languages see this indexer as a property called
        /// Property, while C# callers still write obj[key]. The getter and setter share one DispId
        /// because IDispatch tells get from put by its invoke flags, not by ID.
        /// </summary>
        [IndexerName("Property"), DispId(0x680301ef)]
        int this[[In] ElneNorProperty Propiedad] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ef)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ef)] [param: In] set; }
        [DispId(0x680301ee)]
        byte ErrorCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ee)] get; }
        [DispId(0x680301ed)]
        string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ed)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fb)]
        byte AbortTimer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fc)]
        byte AcceptCoinSplit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fd)]
        byte AcceptWaitingNote();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fe)]
        byte AlternateOperation([In] byte NumOperation);
        /// <summary>
        /// All four port arguments are in/out: the caller's bytes are sent, and whatever the COM
        /// method writes is copied back into the caller's variables on return. Read them after the
        /// call rather than assume they are unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301ff)]
        byte AutoDetect([In, Out] ref byte Port_BulkValidator, [In, Out] ref byte Port_Display, [In, Out] ref byte Port_SmartHopper, [In, Out] ref byte Port_SmartPayout);
        /// <summary>
        /// CloseAfterClean is optional but, unlike PayBack on Disable, has no
        /// DefaultParameterValue. When it is omitted, the value sent follows the compiler's rules
        /// for optional COM arguments rather than this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030200)]
        byte CleanBulk([In] byte CleanMode, [In, Optional, Out] ref bool CloseAfterClean);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        byte CloseAll();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030202)]
        byte CheckLevels([In, Out] ref byte LowLevelActive, [In, Out] ref byte HopperFull, [In, Out] ref byte CoinCashBoxState, [In, Out] ref byte NoteCashBoxState);
        /// <summary>
        /// FirmWareVersion and DataSet are BSTRs passed by reference, so the COM side may replace
        /// them, and the new text shows up in the caller's string variables after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        byte CheckSmartFirmwareFile([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
        /// <summary>
        /// C# lets callers of a COM interface leave out optional ref arguments entirely, and false
        /// is then sent for PayBack.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030204)]
        byte Disable([In, Optional, DefaultParameterValue(false), Out] ref bool PayBack);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030205)]
        byte DiscardOperation([In] byte Operation);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030206)]
        byte DiscardPayOperation();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030207)]
        byte Display([In, MarshalAs(UnmanagedType.BStr)] string Line1, [In, MarshalAs(UnmanagedType.BStr)] string Line2, [In, Optional, DefaultParameterValue(false), Out] ref bool UseBigFont);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030208)]
        byte EmptyCashBox([In] LC_Smart_Devices Device_ID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        byte EmptyDevice([In] LC_Smart_Devices_2 Device_ID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020a)]
        byte EmptyDeviceSpecific([In, MarshalAs(UnmanagedType.BStr), Out] ref string Denoms, [In, MarshalAs(UnmanagedType.BStr), Out] ref string NumberToKeep);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020b)]
        byte Enable();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020c)]
        byte ForceCoinLevel([In] int Value, [In] int Level, [In] bool AddToCurrentLevel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020d)]
        byte GetBrokenCents([In, Out] ref int Value, [In, Optional, DefaultParameterValue(false), Out] ref bool ResetValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020e)]
        byte GetCashBoxLevel([In] int Value, [In, Out] ref int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        byte GetCashBoxValue([In] LC_Smart_Devices Device_ID, [In, Out] ref int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        byte GetCurrentLevel([In] int Value, [In, Out] ref int Level, [In, Optional, Out] ref bool ForceQuery);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
        byte GetFirmWareVersion([In] LC_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030212)]
        byte GetInhibitState([In] int Value, [In, Out] ref bool Inhibit);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030213)]
        byte GetInitialLevel([In] int Value, [In, Out] ref int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030214)]
        byte GetMaxLevel([In] int Value, [In, Out] ref int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        byte GetCounters([In, Out] ref int CoinCounter, [In, Out] ref int NoteCounter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030216)]
        byte SaveConfiguration([In] byte ConfigID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030217)]
        byte IsDevicePresent();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030218)]
        byte ResetCounter([In] LC_Validation_Devices Device_ID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030219)]
        byte Pause();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021a)]
        byte Pay([In] int Value, [In, Optional, Out] ref bool TestOnly);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021b)]
        byte PaySpecific([In, MarshalAs(UnmanagedType.BStr), Out] ref string Denoms, [In, MarshalAs(UnmanagedType.BStr), Out] ref string NumberOf, [In, Optional, Out] ref bool TestOnly);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        byte RejectCoinSplit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        byte RejectWaitingNote();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        byte Reset();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021f)]
        byte ReStart();
        /// <summary>
        /// Inhibit is sent as a byte here, whereas GetInhibitState reports it through a ref bool,
        /// so callers convert between the two forms.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
        byte SetInhibitState([In] int Value, [In] byte Inhibit);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030221)]
        byte SetInitialLevel([In] int Value, [In] int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030222)]
        byte SetMaxLevel([In] int Value, [In] int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030223)]
        byte SoftClose();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030224)]
        byte SoftStart();
        /// <summary>
        /// Every argument after AutoDetect is optional and in/out. When one is omitted, each port
        /// defaults to 0, and mode, speed and brightness take the enum values named in their
        /// DefaultParameterValue attributes. A caller who passes variables instead gets back
        /// whatever the COM side writes into them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030225)]
        byte StartUp([In] bool AutoDetect, [In, Optional, DefaultParameterValue((byte)0), Out] ref byte Port_BulkValidator, [In, Optional, DefaultParameterValue((byte)0), Out] ref byte Port_Display, [In, Optional, DefaultParameterValue((byte)0), Out] ref byte Port_SmartHopper, [In, Optional, DefaultParameterValue((byte)0), Out] ref byte Port_SmartPayout, [In, Optional, Out, DefaultParameterValue(PayModes.PM_MinValueSplit)] ref PayModes PayMode, [In, Optional, DefaultParameterValue(Speeds.SP_Low), Out] ref Speeds PaySpeed, [In, Optional, Out, DefaultParameterValue(DispLevels.DP_High)] ref DispLevels BrightLevel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030226)]
        byte StartUpWithConfig([In] byte ConfigID);
        /// <summary>
        /// Returns a short rather than the byte most members use, so its values cannot be compared
        /// directly with theirs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030227)]
        short State();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030228)]
        byte TestDevice([In] LC_Devices Device_ID);
        /// <summary>
        /// Returns an int value directly instead of a byte result. Operation is optional, and 0xff
        /// is passed when it is left out, the same default as in ValueIN, ValueOUT and
        /// ValueToCashBox.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030229)]
        int TargetValue([In, Optional, Out, DefaultParameterValue((byte)0xff)] ref byte Operation);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022a)]
        byte Totalize([In] int Total_Value, [In, Optional, DefaultParameterValue(false), Out] ref bool AutoClose);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022b)]
        byte UpdateSmartFirmware([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022c)]
        int ValueIN([In, Optional, Out, DefaultParameterValue((byte)0xff)] ref byte Operation);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022d)]
        int ValueOUT([In, Optional, Out, DefaultParameterValue((byte)0xff)] ref byte Operation);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022e)]
        int ValueToCashBox([In, Optional, Out, DefaultParameterValue((byte)0xff)] ref byte Operation);
        /// <summary>
        /// HostIP is marshalled as a BSTR, and ConnectionType uses the same ConnTypes enum that the
        /// ConnectionType property returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022f)]
        byte Connect([In, MarshalAs(UnmanagedType.BStr)] string HostIP, [In] int HostPort, [In] int OfficePort, [In] ConnTypes ConnectionType, [In] int SecuritySeed);
        /// <summary>
        /// Disconnect and Terminate are the only members declared void, so the caller gets no
        /// result value from either.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030230)]
        void Disconnect();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030231)]
        void Terminate();
        /// <summary>
        /// From here on the DispIds are no longer consecutive. Each member carries its own explicit
        /// DispId, so late-bound callers still resolve correctly, while vtable slots keep following
        /// declaration order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003023a)]
        byte ActivateRefillMode();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003023b)]
        byte SetLogPath([In, MarshalAs(UnmanagedType.BStr)] string NewPath);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024a)]
        byte SetIdioma([In] Idiomas Idioma);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030251)]
        byte SetDisplayText([In] byte Code, [In, MarshalAs(UnmanagedType.BStr)] string newText);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        byte AutoDetectDevice([In, Out] ref byte Port_BulkValidator, [In, Out] ref byte Port_Display, [In, Out] ref byte Port_SmartHopper, [In, Out] ref byte Port_SmartPayout, [In] int device);
        /// <summary>
        /// The returned BSTR is turned into a managed string and freed by the marshaller. This is
        /// the only method, as opposed to property, that returns text directly; other text comes
        /// back through ref BStr parameters.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)]
        string GetNumDevices();
        /// <summary>
        /// ID is in/out, so the caller passes a string variable and reads the value the COM method
        /// writes back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030261)]
        byte GetUnikeID([In, MarshalAs(UnmanagedType.BStr), Out] ref string ID);
    }
}
