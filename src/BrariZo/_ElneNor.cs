#pragma warning disable 1591

namespace BrariZo
{
    /// <summary>
    /// ComImport means the interface has no managed implementation; callers get it by casting a
    /// runtime-callable wrapper, and that cast queries the COM object for the GUID below. Members
    /// of a ComImport interface take their slots in declaration order, so inserting, removing or
    /// reordering members shifts the slots used by early-bound calls. Keep the order and the
    /// TypeLibType flags exactly as declared.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Runtime.InteropServices.TypeLibTypeFlags)(4304)))]
    [System.Runtime.InteropServices.GuidAttribute("5D3FC043-FED9-484C-A6D8-BD490432E34B")]
    public interface _ElneNor
    {
        
        /// <summary>
        /// Each DispId is the dispatch identifier for calls made by name through IDispatch and must
        /// match the component's type library, so these values must not be renumbered. InternalCall
        /// marks the body as supplied by the runtime. PreserveSig is absent, so a failing HRESULT
        /// from the component is raised as an exception, and the byte is the value the component
        /// returns on success.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809851)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AbortTimer();
        
        /// <summary>
        /// Takes no arguments and returns only a status byte, so any effect depends on state the
        /// component already holds; RejectCoinSplit further down has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809852)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AcceptCoinSplit();
        
        /// <summary>
        /// Counterpart of RejectWaitingNote below; both take nothing and report only a status byte.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809853)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AcceptWaitingNote();
        
        /// <summary>
        /// NumOperation is in-only and passed by value, so the component cannot change the caller's
        /// variable; as a byte it is limited to 0 through 255.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809854)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AlternateOperation([System.Runtime.InteropServices.InAttribute()] byte NumOperation);
        
        /// <summary>
        /// All four port bytes are In/Out by reference: the caller's current values are sent, and
        /// whatever the component writes is copied back after the call. Callers must pass
        /// assignable variables and should read them only after checking the status.
        /// AutoDetectDevice near the end takes the same four ports plus an int device.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809855)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AutoDetect([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_BulkValidator, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_Display, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_SmartHopper, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_SmartPayout);
        
        /// <summary>
        /// CloseAfterClean is Optional but has no DefaultParameterValue, so a caller that omits it
        /// gets the type's default, false. Because it is ref In/Out, the component's value is also
        /// copied back. CleanMode is a plain in-only byte.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809856)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte CleanBulk([System.Runtime.InteropServices.InAttribute()] byte CleanMode, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool CloseAfterClean);
        
        /// <summary>
        /// Takes no arguments; only the status byte tells the caller how the call went.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809857)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte CloseAll();
        
        /// <summary>
        /// Every result comes back through the four ref bytes, and the return value stays a status.
        /// Because they are In/Out, the caller's prior values are also sent to the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809858)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte CheckLevels([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte LowLevelActive, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte HopperFull, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte CoinCashBoxState, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte NoteCashBoxState);
        
        /// <summary>
        /// FullPathFile goes in as a BSTR and is not written back. FirmWareVersion and DataSet are
        /// ref BSTRs: the caller's strings are sent and replaced by the strings the component
        /// returns. The device argument uses LC_Smart_Devices, the same enum that
        /// UpdateSmartFirmware takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809859)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte CheckSmartFirmwareFile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FullPathFile, [System.Runtime.InteropServices.InAttribute()] LC_Smart_Devices device, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FirmWareVersion, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DataSet);
        
        /// <summary>
        /// PayBack has DefaultParameterValue false, so callers may omit it; since it is ref, the
        /// component's value is still marshalled back after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809860)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Disable([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool PayBack);
        
        /// <summary>
        /// Operation is an in-only byte. DiscardPayOperation below takes no operation number at
        /// all.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809861)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte DiscardOperation([System.Runtime.InteropServices.InAttribute()] byte Operation);
        
        /// <summary>
        /// Has no arguments, unlike DiscardOperation above, which is given an operation number.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809862)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte DiscardPayOperation();
        
        /// <summary>
        /// Line1 and Line2 are in-only BSTRs, so the component's copies never flow back, and a null
        /// string is sent as a null BSTR. UseBigFont defaults to false when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809863)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Display([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Line1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Line2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool UseBigFont);
        
        /// <summary>
        /// Takes LC_Smart_Devices, while EmptyDevice below takes LC_Smart_Devices_2. They are
        /// distinct enum types, so a value of one cannot be passed to the other without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809864)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte EmptyCashBox([System.Runtime.InteropServices.InAttribute()] LC_Smart_Devices Device_ID);
        
        /// <summary>
        /// The only member that takes LC_Smart_Devices_2; the device identifier is in-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809865)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte EmptyDevice([System.Runtime.InteropServices.InAttribute()] LC_Smart_Devices_2 Device_ID);
        
        /// <summary>
        /// Denoms and NumberToKeep are ref BSTRs, so the caller's strings go in and may be replaced
        /// on return; PaySpecific takes the same pair of string parameters in the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809866)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte EmptyDeviceSpecific([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Denoms, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NumberToKeep);
        
        /// <summary>
        /// Takes no arguments and returns only a status byte; Disable above is the call that takes
        /// an optional PayBack flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809867)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Enable();
        
        /// <summary>
        /// All three arguments are in-only. AddToCurrentLevel has no MarshalAs, so it uses the
        /// interop default for bool on COM interfaces, VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809868)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ForceCoinLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] int Level, [System.Runtime.InteropServices.InAttribute()] bool AddToCurrentLevel);
        
        /// <summary>
        /// Value is In/Out, so the caller must pass an int variable that receives the result.
        /// ResetValue defaults to false when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809869)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetBrokenCents([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool ResetValue);
        
        /// <summary>
        /// Value is an in-only key, and Level is the ref int the component fills. GetCurrentLevel,
        /// GetInitialLevel and GetMaxLevel take the same pair of arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809870)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetCashBoxLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Level);
        
        /// <summary>
        /// The device identifier uses LC_Smart_Devices, as EmptyCashBox does; the result comes back
        /// in the ref int Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809871)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetCashBoxValue([System.Runtime.InteropServices.InAttribute()] LC_Smart_Devices Device_ID, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Value);
        
        /// <summary>
        /// ForceQuery is Optional with no DefaultParameterValue, so an omitted argument arrives as
        /// false. Apart from that flag the call takes the same arguments as GetCashBoxLevel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809872)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetCurrentLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Level, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool ForceQuery);
        
        /// <summary>
        /// Takes LC_Devices rather than the LC_Smart_Devices used by CheckSmartFirmwareFile, but
        /// returns the same two ref BSTRs, FirmWareVersion and DataSet.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809873)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetFirmWareVersion([System.Runtime.InteropServices.InAttribute()] LC_Devices device, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string FirmWareVersion, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string DataSet);
        
        /// <summary>
        /// Inhibit comes back as a ref bool, whereas SetInhibitState takes the state as a byte. A
        /// round trip therefore needs a conversion between the two types.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809874)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetInhibitState([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool Inhibit);
        
        /// <summary>
        /// Reads what SetInitialLevel writes for the same int Value key; the result arrives in the
        /// ref Level.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809875)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetInitialLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Level);
        
        /// <summary>
        /// Getter paired with SetMaxLevel; Value selects the entry and Level receives it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809876)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetMaxLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int Level);
        
        /// <summary>
        /// Both counters are ref ints filled by the component. ResetCounter takes an
        /// LC_Validation_Devices identifier rather than a counter name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809877)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetCounters([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int CoinCounter, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int NoteCounter);
        
        /// <summary>
        /// ConfigID is a byte, the same type StartUpWithConfig takes, so one ID value can be passed
        /// to both methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809878)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SaveConfiguration([System.Runtime.InteropServices.InAttribute()] byte ConfigID);
        
        /// <summary>
        /// Presence is reported through the byte return value rather than a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809879)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte IsDevicePresent();
        
        /// <summary>
        /// The only member that takes LC_Validation_Devices.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809880)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ResetCounter([System.Runtime.InteropServices.InAttribute()] LC_Validation_Devices Device_ID);
        
        /// <summary>
        /// Takes no arguments; only the byte result reports the outcome.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809881)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Pause();
        
        /// <summary>
        /// Value is in-only. TestOnly is Optional with no DefaultParameterValue, so an omitted
        /// argument is false, and as ref In/Out it is copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809882)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Pay([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool TestOnly);
        
        /// <summary>
        /// Denoms and NumberOf are two-way BSTRs and TestOnly is an optional ref bool that is false
        /// when omitted. This matches Pay apart from how the amount is described.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809883)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte PaySpecific([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Denoms, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string NumberOf, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool TestOnly);
        
        /// <summary>
        /// Counterpart of AcceptCoinSplit, with the same empty signature and status byte.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809884)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte RejectCoinSplit();
        
        /// <summary>
        /// Counterpart of AcceptWaitingNote.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809885)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte RejectWaitingNote();
        
        /// <summary>
        /// Reset and ReStart below are separate members with their own DispIds, so calls by name
        /// must use the exact spelling and case.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809886)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Reset();
        
        /// <summary>
        /// Distinct from Reset above; both take no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809887)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ReStart();
        
        /// <summary>
        /// In() is the same attribute as InAttribute() elsewhere. Inhibit is a byte here, although
        /// GetInhibitState reports a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809888)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetInhibitState([System.Runtime.InteropServices.In()] int Value, [System.Runtime.InteropServices.In()] byte Inhibit);
        
        /// <summary>
        /// Writes the level that GetInitialLevel reads for the same Value key; both arguments are
        /// in-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809889)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetInitialLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] int Level);
        
        /// <summary>
        /// Setter paired with GetMaxLevel; both ints are in-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809890)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetMaxLevel([System.Runtime.InteropServices.InAttribute()] int Value, [System.Runtime.InteropServices.InAttribute()] int Level);
        
        /// <summary>
        /// Paired with SoftStart below; neither takes arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809891)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SoftClose();
        
        /// <summary>
        /// Takes no arguments; StartUp and StartUpWithConfig are the variants that take parameters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809892)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SoftStart();
        
        /// <summary>
        /// AutoDetect is by value, but every other argument is an optional ref In/Out. Omitted
        /// ports default to 0, PayMode to PM_MinValueSplit, PaySpeed to SP_Low and BrightLevel to
        /// DP_High. The component's values for all of them are copied back to the caller after the
        /// call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809893)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte StartUp([System.Runtime.InteropServices.InAttribute()] bool AutoDetect, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte Port_BulkValidator, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte Port_Display, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte Port_SmartHopper, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte Port_SmartPayout, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(BrariZo.PayModes.PM_MinValueSplit)] ref BrariZo.PayModes PayMode, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(BrariZo.Speeds.SP_Low)] ref BrariZo.Speeds PaySpeed, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(BrariZo.DispLevels.DP_High)] ref BrariZo.DispLevels BrightLevel);
        
        /// <summary>
        /// Takes only a byte ConfigID, the same type SaveConfiguration uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809894)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte StartUpWithConfig([System.Runtime.InteropServices.InAttribute()] byte ConfigID);
        
        /// <summary>
        /// The only member that returns a short; it takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809895)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short State();
        
        /// <summary>
        /// Takes LC_Devices, the same enum GetFirmWareVersion uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809896)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte TestDevice([System.Runtime.InteropServices.InAttribute()] LC_Devices Device_ID);
        
        /// <summary>
        /// Returns an int value rather than a status. Operation defaults to 255 when omitted and is
        /// ref In/Out. ValueIN, ValueOUT and ValueToCashBox share this exact signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809897)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int TargetValue([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(255)))] ref byte Operation);
        
        /// <summary>
        /// Total_Value is an in-only int; AutoClose defaults to false and is copied back because it
        /// is ref.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809898)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Totalize([System.Runtime.InteropServices.InAttribute()] int Total_Value, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool AutoClose);
        
        /// <summary>
        /// Both arguments are in-only, with the path sent as a BSTR. The device enum is the same
        /// one CheckSmartFirmwareFile takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809899)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte UpdateSmartFirmware([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FullPathFile, [System.Runtime.InteropServices.InAttribute()] LC_Smart_Devices device);
        
        /// <summary>
        /// Same shape as TargetValue: an int result and an optional ref Operation that is 255 when
        /// omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809900)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ValueIN([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(255)))] ref byte Operation);
        
        /// <summary>
        /// Shares the TargetValue signature, including the default Operation of 255.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809901)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ValueOUT([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(255)))] ref byte Operation);
        
        /// <summary>
        /// Last of the four int-returning members that take an optional Operation byte defaulting
        /// to 255.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809902)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ValueToCashBox([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(255)))] ref byte Operation);
        
        /// <summary>
        /// All five arguments are in-only. HostIP is a BSTR, HostPort, OfficePort and SecuritySeed
        /// are ints, and ConnectionType is a ConnTypes value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809903)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte Connect([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string HostIP, [System.Runtime.InteropServices.In()] int HostPort, [System.Runtime.InteropServices.In()] int OfficePort, [System.Runtime.InteropServices.In()] BrariZo.ConnTypes ConnectionType, [System.Runtime.InteropServices.In()] int SecuritySeed);
        
        /// <summary>
        /// Returns void, so the only failure the caller can see is an exception raised from a
        /// failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809904)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Disconnect();
        
        /// <summary>
        /// Also void, like Disconnect; it takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809905)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Terminate();
        
        /// <summary>
        /// Takes no arguments and returns a status byte.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809914)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte ActivateRefillMode();
        
        /// <summary>
        /// NewPath is an in-only BSTR and is not copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809915)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetLogPath([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string NewPath);
        
        /// <summary>
        /// Idioma is an in-only BrariZo.Idiomas value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809930)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetIdioma([System.Runtime.InteropServices.In()] BrariZo.Idiomas Idioma);
        
        /// <summary>
        /// Code is a byte and newText an in-only BSTR, so the component receives the text but
        /// cannot change the caller's string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809937)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte SetDisplayText([System.Runtime.InteropServices.InAttribute()] byte Code, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string newText);
        
        /// <summary>
        /// Like AutoDetect, it takes four ref port bytes, and it adds an in-only int device. The
        /// ports are sent with their current values and overwritten with the component's values on
        /// return.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809944)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte AutoDetectDevice([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_BulkValidator, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_Display, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_SmartHopper, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref byte Port_SmartPayout, [System.Runtime.InteropServices.InAttribute()] int device);
        
        /// <summary>
        /// The return attribute marshals the result as a BSTR, which the interop layer turns into a
        /// managed string; no status byte comes back.
        /// </summary>
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.InteropServices.DispIdAttribute(1610809945)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string GetNumDevices();
        
        /// <summary>
        /// ID is a ref BSTR, so the caller's string is sent and replaced by the component's string;
        /// the byte return is the status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809953)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        byte GetUnikeID([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string ID);
    }
}
#pragma warning restore 1591
