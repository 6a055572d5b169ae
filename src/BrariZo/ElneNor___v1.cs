/*
 * Declares a managed view of a COM interface, found by its GUID, through which callers read
 * connection settings and error details and invoke operations on a COM object; the runtime routes
 * every call through COM interop, so no member has a managed body. Most operations return a byte,
 * and ErrorCode and ErrorDescription are exposed as separate read-only properties. Results also
 * come back through ref parameters marked [In][Out], which are marshaled to the COM side and
 * copied back after the call. HostIP, HostPort, OfficePort, ConnectionType and SecuritySeed have
 * only getters here, so within this interface those values can be supplied only through Connect's
 * parameters.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace BrariZo
{
	/// <summary>
	/// ComImport means the runtime never builds this type itself: an instance comes from casting a
	/// COM object, and the cast succeeds only if that object answers QueryInterface for this GUID,
	/// otherwise InvalidCastException is thrown. With no InterfaceType attribute the interface is
	/// treated as dual, so the declaration order of members must match the COM vtable; moving,
	/// inserting or removing a member would send calls to the wrong slot. FHidden only hides the
	/// interface from type-library browsers.
	/// </summary>
	[ComImport]
	[Guid("95ABE3DD-C69B-4A45-8A1F-E0A71CC8507E")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface ElneNor___v1
	{
		/// <summary>
		/// Each DispId names the member for IDispatch late binding and must equal the id the COM
		/// type uses; the accessor repeats the property's id so both paths agree.
		/// </summary>
		[DispId(1745027572)]
		short HostPort
		{
			// InternalCall with MethodCodeType.Runtime marks the accessor as supplied by the
			// runtime's COM call stub rather than by managed code; every member below carries the
			// same pair.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027572)]
			get;
		}

		[DispId(1745027571)]
		string HostIP
		{
			// The returned BSTR is converted into a managed string by the marshaler, which then
			// frees the native copy, so callers never handle the native buffer.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027571)]
			get;
		}

		[DispId(1745027570)]
		short OfficePort
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027570)]
			get;
		}

		/// <summary>
		/// ConnTypes is the same enum type Connect accepts, so a value read here can be passed
		/// straight back to Connect.
		/// </summary>
		[DispId(1745027569)]
		ConnTypes ConnectionType
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027569)]
			get;
		}

		[DispId(1745027568)]
		int SecuritySeed
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027568)]
			get;
		}

		/// <summary>
		/// IndexerName makes this indexer appear as a property named Property to COM and to other
		/// languages, while C# callers still write obj[key] with an ElneNorProperty key; get and
		/// set share one DispId.
		/// </summary>
		[DispId(1745027567)]
		[IndexerName("Property")]
		int this[[In] ElneNorProperty Propiedad]
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027567)]
			get;
			// The setter's value parameter is marked In, so it is marshaled only toward the COM
			// object and nothing is copied back.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027567)]
			[param: In]
			set;
		}

		/// <summary>
		/// ErrorCode is a byte like most method results below, and ErrorDescription is a separate
		/// BSTR property, so a caller reads each with its own call.
		/// </summary>
		[DispId(1745027566)]
		byte ErrorCode
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(1745027566)]
			get;
		}

		[DispId(1745027565)]
		string ErrorDescription
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[DispId(1745027565)]
			get;
		}

		/// <summary>
		/// From here on, most members return a byte and take no managed fallback; what each byte
		/// value means is defined on the COM side, not in this declaration.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809851)]
		byte AbortTimer();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809852)]
		byte AcceptCoinSplit();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809853)]
		byte AcceptWaitingNote();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809854)]
		byte AlternateOperation([In] byte NumOperation);

		/// <summary>
		/// All four ports are ref byte with [In][Out]: the caller's current values go in and
		/// whatever the COM side writes is copied back, so callers must pass variables, not
		/// constants.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809855)]
		byte AutoDetect([In][Out] ref byte Port_BulkValidator, [In][Out] ref byte Port_Display, [In][Out] ref byte Port_SmartHopper, [In][Out] ref byte Port_SmartPayout);

		/// <summary>
		/// CloseAfterClean is marked Optional but, unlike PayBack in Disable, carries no
		/// DefaultParameterValue.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809856)]
		byte CleanBulk([In] byte CleanMode, [Optional][In][Out] ref bool CloseAfterClean);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809857)]
		byte CloseAll();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809858)]
		byte CheckLevels([In][Out] ref byte LowLevelActive, [In][Out] ref byte HopperFull, [In][Out] ref byte CoinCashBoxState, [In][Out] ref byte NoteCashBoxState);

		/// <summary>
		/// The file path and device go in by value; FirmWareVersion and DataSet are in/out BSTRs
		/// that the call may replace, so callers pass string variables to receive them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809859)]
		byte CheckSmartFirmwareFile([In][MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DataSet);

		/// <summary>
		/// Because the interface is ComImport, C# lets callers omit both the argument and the ref
		/// keyword here; an omitted PayBack is sent as false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809860)]
		byte Disable([Optional][In][Out][DefaultParameterValue(false)] ref bool PayBack);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809861)]
		byte DiscardOperation([In] byte Operation);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809862)]
		byte DiscardPayOperation();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809863)]
		byte Display([In][MarshalAs(UnmanagedType.BStr)] string Line1, [In][MarshalAs(UnmanagedType.BStr)] string Line2, [Optional][In][Out][DefaultParameterValue(false)] ref bool UseBigFont);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809864)]
		byte EmptyCashBox([In] LC_Smart_Devices Device_ID);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809865)]
		byte EmptyDevice([In] LC_Smart_Devices_2 Device_ID);

		/// <summary>
		/// Denoms and NumberToKeep are both in/out strings; their format is set by the COM side,
		/// and either may be rewritten on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809866)]
		byte EmptyDeviceSpecific([In][Out][MarshalAs(UnmanagedType.BStr)] ref string Denoms, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NumberToKeep);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809867)]
		byte Enable();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809868)]
		byte ForceCoinLevel([In] int Value, [In] int Level, [In] bool AddToCurrentLevel);

		/// <summary>
		/// Value carries the result back by ref; ResetValue is optional and defaults to false when
		/// omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809869)]
		byte GetBrokenCents([In][Out] ref int Value, [Optional][In][Out][DefaultParameterValue(false)] ref bool ResetValue);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809870)]
		byte GetCashBoxLevel([In] int Value, [In][Out] ref int Level);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809871)]
		byte GetCashBoxValue([In] LC_Smart_Devices Device_ID, [In][Out] ref int Value);

		/// <summary>
		/// Level is written back through ref; ForceQuery is optional without a declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809872)]
		byte GetCurrentLevel([In] int Value, [In][Out] ref int Level, [Optional][In][Out] ref bool ForceQuery);

		/// <summary>
		/// GetFirmWareVersion takes LC_Devices, whereas CheckSmartFirmwareFile and
		/// UpdateSmartFirmware take LC_Smart_Devices, so the two enums are not interchangeable at
		/// these call sites.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809873)]
		byte GetFirmWareVersion([In] LC_Devices device, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string DataSet);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809874)]
		byte GetInhibitState([In] int Value, [In][Out] ref bool Inhibit);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809875)]
		byte GetInitialLevel([In] int Value, [In][Out] ref int Level);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809876)]
		byte GetMaxLevel([In] int Value, [In][Out] ref int Level);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809877)]
		byte GetCounters([In][Out] ref int CoinCounter, [In][Out] ref int NoteCounter);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809878)]
		byte SaveConfiguration([In] byte ConfigID);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809879)]
		byte IsDevicePresent();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809880)]
		byte ResetCounter([In] LC_Validation_Devices Device_ID);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809881)]
		byte Pause();

		/// <summary>
		/// TestOnly is an optional in/out flag; PaySpecific below takes the same flag after two
		/// in/out strings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809882)]
		byte Pay([In] int Value, [Optional][In][Out] ref bool TestOnly);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809883)]
		byte PaySpecific([In][Out][MarshalAs(UnmanagedType.BStr)] ref string Denoms, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string NumberOf, [Optional][In][Out] ref bool TestOnly);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809884)]
		byte RejectCoinSplit();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809885)]
		byte RejectWaitingNote();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809886)]
		byte Reset();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809887)]
		byte ReStart();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809888)]
		byte SetInhibitState([In] int Value, [In] byte Inhibit);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809889)]
		byte SetInitialLevel([In] int Value, [In] int Level);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809890)]
		byte SetMaxLevel([In] int Value, [In] int Level);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809891)]
		byte SoftClose();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809892)]
		byte SoftStart();

		/// <summary>
		/// Only AutoDetect is required; the four ports default to 0 and PayMode, PaySpeed and
		/// BrightLevel default to PM_MinValueSplit, SP_Low and DP_High. Every optional argument is
		/// in/out, so any passed variable can be changed by the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809893)]
		byte StartUp([In] bool AutoDetect, [Optional][In][Out][DefaultParameterValue((byte)0)] ref byte Port_BulkValidator, [Optional][In][Out][DefaultParameterValue((byte)0)] ref byte Port_Display, [Optional][In][Out][DefaultParameterValue((byte)0)] ref byte Port_SmartHopper, [Optional][In][Out][DefaultParameterValue((byte)0)] ref byte Port_SmartPayout, [Optional][In][Out][DefaultParameterValue(PayModes.PM_MinValueSplit)] ref PayModes PayMode, [Optional][In][Out][DefaultParameterValue(Speeds.SP_Low)] ref Speeds PaySpeed, [Optional][In][Out][DefaultParameterValue(DispLevels.DP_High)] ref DispLevels BrightLevel);

		/// <summary>
		/// StartUpWithConfig takes a single byte id, the same type SaveConfiguration accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809894)]
		byte StartUpWithConfig([In] byte ConfigID);

		/// <summary>
		/// State returns a short rather than the byte most operations return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809895)]
		short State();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809896)]
		byte TestDevice([In] LC_Devices Device_ID);

		/// <summary>
		/// TargetValue, ValueIN, ValueOUT and ValueToCashBox share one shape: they return an int
		/// and take an optional in/out Operation that becomes 255 when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809897)]
		int TargetValue([Optional][In][Out][DefaultParameterValue((byte)255)] ref byte Operation);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809898)]
		byte Totalize([In] int Total_Value, [Optional][In][Out][DefaultParameterValue(false)] ref bool AutoClose);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809899)]
		byte UpdateSmartFirmware([In][MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] LC_Smart_Devices device);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809900)]
		int ValueIN([Optional][In][Out][DefaultParameterValue((byte)255)] ref byte Operation);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809901)]
		int ValueOUT([Optional][In][Out][DefaultParameterValue((byte)255)] ref byte Operation);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809902)]
		int ValueToCashBox([Optional][In][Out][DefaultParameterValue((byte)255)] ref byte Operation);

		/// <summary>
		/// Connect takes the five values the read-only connection properties expose, with both
		/// ports passed as int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809903)]
		byte Connect([In][MarshalAs(UnmanagedType.BStr)] string HostIP, [In] int HostPort, [In] int OfficePort, [In] ConnTypes ConnectionType, [In] int SecuritySeed);

		/// <summary>
		/// Disconnect and Terminate are the only members returning void, so they report nothing
		/// through a return value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809904)]
		void Disconnect();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809905)]
		void Terminate();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809914)]
		byte ActivateRefillMode();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809915)]
		byte SetLogPath([In][MarshalAs(UnmanagedType.BStr)] string NewPath);

		/// <summary>
		/// SetIdioma takes an Idiomas enum value, so only values of that enum type can be passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809930)]
		byte SetIdioma([In] Idiomas Idioma);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809937)]
		byte SetDisplayText([In] byte Code, [In][MarshalAs(UnmanagedType.BStr)] string newText);

		/// <summary>
		/// Same four in/out ports as AutoDetect, plus an int device argument.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809944)]
		byte AutoDetectDevice([In][Out] ref byte Port_BulkValidator, [In][Out] ref byte Port_Display, [In][Out] ref byte Port_SmartHopper, [In][Out] ref byte Port_SmartPayout, [In] int device);

		/// <summary>
		/// GetNumDevices returns its answer as a BSTR string converted by the marshaler, not as a
		/// byte.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(1610809945)]
		string GetNumDevices();

		/// <summary>
		/// ID is an in/out BSTR; whatever the COM side writes replaces the caller's string on
		/// return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1610809953)]
		byte GetUnikeID([In][Out][MarshalAs(UnmanagedType.BStr)] ref string ID);
	}
}
