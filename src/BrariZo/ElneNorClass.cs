/*
 * Declares the imported COM co-class of the cash device library: every member is an extern
 * InternalCall stub whose body the runtime supplies, passing the call to the COM object, and each
 * carries the library's DispId for it. Most methods return a byte status; State, TargetValue,
 * ValueIN, ValueOUT, ValueToCashBox, GetNumDevices, Disconnect and Terminate return other types.
 * Results mostly come back through ref parameters marked In and Out, so a caller passes variables
 * and reads them after the call. ElneNorProperty gives the numbers 0 to 0x1a to 27 property names.
 */
namespace BrariZo
{
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ComSourceInterfaces("BrariZo.__ElneNor\0\0"), ClassInterface((short) 0), Guid("F543B968-A294-4D2B-9EAA-D7F20ABD0FB3"), TypeLibType((short) 2)]
	[ComImport]
	public partial class ElneNorClass : _ElneNor, ElneNor, __ElneNor_Event
	{
		/// <summary>
		/// Each DispId must match the library's id for that member; from here they climb by one per
		/// member until the gaps further down.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301FB)]
		public virtual extern byte AbortTimer();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301FC)]
		public virtual extern byte AcceptCoinSplit();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301FD)]
		public virtual extern byte AcceptWaitingNote();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301FE)]
		public virtual extern byte AlternateOperation([In] byte NumOperation);
		/// <summary>
		/// The four port bytes are In and Out: the caller passes variables and reads what the
		/// library writes into them, while the returned byte is a separate status.
		/// </summary>
		[DispId(0x600301FF), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte AutoDetect([In, Out] ref byte Port_BulkValidator, [Out, In] ref byte Port_Display, [Out, In] ref byte Port_SmartHopper, [In, Out] ref byte Port_SmartPayout);
		/// <summary>
		/// CloseAfterClean is Optional but has no DefaultParameterValue, unlike PayBack in Disable.
		/// </summary>
		[DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte CleanBulk([In] byte CleanMode, [Optional, Out, In] ref bool CloseAfterClean);
		[DispId(0x60030201), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte CloseAll();
		[DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte CheckLevels([Out, In] ref byte LowLevelActive, [Out, In] ref byte HopperFull, [Out, In] ref byte CoinCashBoxState, [Out, In] ref byte NoteCashBoxState);
		[DispId(0x60030203), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte CheckSmartFirmwareFile([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
		/// <summary>
		/// PayBack may be left out, in which case false is passed.
		/// </summary>
		[DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte Disable([Out, Optional, In, DefaultParameterValue(false)] ref bool PayBack);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030205)]
		public virtual extern byte DiscardOperation([In] byte Operation);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030206)]
		public virtual extern byte DiscardPayOperation();
		/// <summary>
		/// Both lines go as BSTRs; UseBigFont is false when left out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030207)]
		public virtual extern byte Display([MarshalAs(UnmanagedType.BStr), In] string Line1, [MarshalAs(UnmanagedType.BStr), In] string Line2, [In, Out, Optional, DefaultParameterValue(false)] ref bool UseBigFont);
		/// <summary>
		/// EmptyCashBox takes LC_Smart_Devices and EmptyDevice takes LC_Smart_Devices_2, separate
		/// enum types that don't convert to each other without a cast.
		/// </summary>
		[DispId(0x60030208), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte EmptyCashBox([In] LC_Smart_Devices Device_ID);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
		public virtual extern byte EmptyDevice([In] LC_Smart_Devices_2 Device_ID);
		/// <summary>
		/// Denoms and NumberToKeep are both ref BSTRs, so the library may rewrite either string
		/// before the call returns.
		/// </summary>
		[DispId(0x6003020A), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte EmptyDeviceSpecific([In, Out, MarshalAs(UnmanagedType.BStr)] ref string Denoms, [MarshalAs(UnmanagedType.BStr), Out, In] ref string NumberToKeep);
		[DispId(0x6003020B), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte Enable();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020C)]
		public virtual extern byte ForceCoinLevel([In] int Value, [In] int Level, [In] bool AddToCurrentLevel);
		/// <summary>
		/// The amount comes back in Value; ResetValue is false when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020D)]
		public virtual extern byte GetBrokenCents([In, Out] ref int Value, [In, Optional, Out, DefaultParameterValue(false)] ref bool ResetValue);
		/// <summary>
		/// As with the other level getters, Value is passed in, the level comes back through Level,
		/// and the returned byte is only a status.
		/// </summary>
		[DispId(0x6003020E), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetCashBoxLevel([In] int Value, [In, Out] ref int Level);
		[DispId(0x6003020F), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetCashBoxValue([In] LC_Smart_Devices Device_ID, [In, Out] ref int Value);
		/// <summary>
		/// ForceQuery is Optional with no DefaultParameterValue, like CloseAfterClean.
		/// </summary>
		[DispId(0x60030210), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetCurrentLevel([In] int Value, [Out, In] ref int Level, [Optional, Out, In] ref bool ForceQuery);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030211)]
		public virtual extern byte GetFirmWareVersion([In] LC_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
		/// <summary>
		/// Reports the inhibit state as a bool, while SetInhibitState takes it as a byte.
		/// </summary>
		[DispId(0x60030212), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetInhibitState([In] int Value, [Out, In] ref bool Inhibit);
		[DispId(0x60030213), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetInitialLevel([In] int Value, [In, Out] ref int Level);
		[DispId(0x60030214), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetMaxLevel([In] int Value, [In, Out] ref int Level);
		[DispId(0x60030215), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetCounters([In, Out] ref int CoinCounter, [In, Out] ref int NoteCounter);
		/// <summary>
		/// Takes the same kind of byte ConfigID as StartUpWithConfig.
		/// </summary>
		[DispId(0x60030216), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte SaveConfiguration([In] byte ConfigID);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030217)]
		public virtual extern byte IsDevicePresent();
		[DispId(0x60030218), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte ResetCounter([In] LC_Validation_Devices Device_ID);
		[DispId(0x60030219), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte Pause();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021A)]
		public virtual extern byte Pay([In] int Value, [Optional, Out, In] ref bool TestOnly);
		/// <summary>
		/// Denominations and counts go as a pair of ref BSTRs, in the same shape as
		/// EmptyDeviceSpecific.
		/// </summary>
		[DispId(0x6003021B), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte PaySpecific([In, Out, MarshalAs(UnmanagedType.BStr)] ref string Denoms, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string NumberOf, [Out, In, Optional] ref bool TestOnly);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021C)]
		public virtual extern byte RejectCoinSplit();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021D)]
		public virtual extern byte RejectWaitingNote();
		[DispId(0x6003021E), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte Reset();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021F)]
		public virtual extern byte ReStart();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030220)]
		public virtual extern byte SetInhibitState([In] int Value, [In] byte Inhibit);
		[DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte SetInitialLevel([In] int Value, [In] int Level);
		[DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte SetMaxLevel([In] int Value, [In] int Level);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030223)]
		public virtual extern byte SoftClose();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030224)]
		public virtual extern byte SoftStart();
		/// <summary>
		/// Every parameter after AutoDetect is optional: omitted ports pass 0, PayMode
		/// PM_MinValueSplit, PaySpeed SP_Low and BrightLevel DP_High, and being ref In/Out each can
		/// be read back after the call.
		/// </summary>
		[DispId(0x60030225), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte StartUp([In] bool AutoDetect, [DefaultParameterValue((byte)0), Out, In, Optional] ref byte Port_BulkValidator, [In, Out, Optional, DefaultParameterValue((byte)0)] ref byte Port_Display, [Out, In, Optional, DefaultParameterValue((byte)0)] ref byte Port_SmartHopper, [Optional, Out, In, DefaultParameterValue((byte)0)] ref byte Port_SmartPayout, [DefaultParameterValue(PayModes.PM_MinValueSplit), In, Optional, Out] ref PayModes PayMode, [DefaultParameterValue(Speeds.SP_Low), In, Out, Optional] ref Speeds PaySpeed, [Optional, Out, In, DefaultParameterValue(DispLevels.DP_High)] ref DispLevels BrightLevel);
		[DispId(0x60030226), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte StartUpWithConfig([In] byte ConfigID);
		/// <summary>
		/// Returns a short, not the byte status most members use.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030227)]
		public virtual extern short State();
		[DispId(0x60030228), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte TestDevice([In] LC_Devices Device_ID);
		/// <summary>
		/// Returns an int; Operation is 255 when omitted, the same default as ValueIN, ValueOUT and
		/// ValueToCashBox.
		/// </summary>
		[DispId(0x60030229), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int TargetValue([Out, In, Optional, DefaultParameterValue((byte)255)] ref byte Operation);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022A)]
		public virtual extern byte Totalize([In] int Total_Value, [Optional, Out, In, DefaultParameterValue(false)] ref bool AutoClose);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022B)]
		public virtual extern byte UpdateSmartFirmware([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device);
		[DispId(0x6003022C), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int ValueIN([Out, In, Optional, DefaultParameterValue((byte)255)] ref byte Operation);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022D)]
		public virtual extern int ValueOUT([In, Optional, Out, DefaultParameterValue((byte)255)] ref byte Operation);
		[DispId(0x6003022E), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern int ValueToCashBox([Optional, DefaultParameterValue((byte)255), Out, In] ref byte Operation);
		/// <summary>
		/// The host address goes as a BSTR next to two int ports, a ConnTypes value and an int
		/// seed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022F)]
		public virtual extern byte Connect([In] [MarshalAs(UnmanagedType.BStr)] string HostIP, [In] int HostPort, [In] int OfficePort, [In] ConnTypes ConnectionType, [In] int SecuritySeed);
		/// <summary>
		/// Returns nothing, so there is no status byte to check; Terminate is the same.
		/// </summary>
		[DispId(0x60030230), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern void Disconnect();
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030231)]
		public virtual extern void Terminate();
		/// <summary>
		/// DispIds jump here and skip again further down, so a new member can't get its id by
		/// counting on from its neighbour.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003023A)]
		public virtual extern byte ActivateRefillMode();
		[DispId(0x6003023B), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte SetLogPath([MarshalAs(UnmanagedType.BStr), In] string NewPath);
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024A)]
		public virtual extern byte SetIdioma([In] Idiomas Idioma);
		[DispId(0x60030251), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte SetDisplayText([In] byte Code, [MarshalAs(UnmanagedType.BStr), In] string newText);
		[DispId(0x60030258), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte AutoDetectDevice([In, Out] ref byte Port_BulkValidator, [Out, In] ref byte Port_Display, [Out, In] ref byte Port_SmartHopper, [Out, In] ref byte Port_SmartPayout, [In] int device);
		/// <summary>
		/// Returns its result as a BSTR string instead of a status byte.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)][return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetNumDevices();
		/// <summary>
		/// The ID comes back through the ref BSTR; the returned byte is a status.
		/// </summary>
		[DispId(0x60030261), MethodImpl(MethodImplOptions.InternalCall)]
		public virtual extern byte GetUnikeID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string ID);
	}

	/// <summary>
	/// The values run from 0 to 0x1a with no gaps, partly written in hex: PayoutInterval is 0x10 =
	/// 16, between PayMode 15 and PaySpeed 17, and a member added at the end without a value gets
	/// 27.
	/// </summary>
	[Guid("FEE54F44-FDF8-4F0A-9BB4-1B7B924122C3")]
	public enum ElneNorProperty
	{
		AutoCatch = 0,
		/// <summary>
		/// Shares its name with StartUp's BrightLevel parameter, as PayMode and PaySpeed share
		/// theirs.
		/// </summary>
		BrightLevel = 1,
		CancelLowLevel = 2,
		CancelValueEvents = 3,
		ConfigID = 4,
		DisableAutoText = 5,
		LightTime = 6,
		LogDisable = 7,
		LowLevelValue = 8,
		MaxCoins = 9,
		MaxPayout = 10,
		NLPAutoProtect = 11,
		NLPPercentValue = 12,
		NLPStartValue = 13,
		NoteLevelProtection = 14,
		PayMode = 15,
		PayoutInterval = 0x10,
		PaySpeed = 17,
		/// <summary>
		/// The four Port_ names match StartUp's port parameters, except that this one is Port_Bulk
		/// rather than Port_BulkValidator.
		/// </summary>
		Port_Bulk = 0x12,
		Port_Display = 0x13,
		Port_SmartHopper = 20,
		Port_SmartPayout = 0x15,
		RejectIfClosed = 0x16,
		CoinCashBoxDetect = 0x17,
		MinimumFastIn = 0x18,
		BCMaxCoins = 0x19,
		BCMinValue = 0x1a,
	}
}
