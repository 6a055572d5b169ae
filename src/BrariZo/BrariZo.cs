/*
 * Declares the enums and the COM interface through which managed code drives an external COM
 * object, with no managed logic of its own. Each type has a fixed Guid so COM can identify it. The
 * enums give names to the integer codes that cross the COM boundary. The interface exposes
 * read-only connection and error properties, an indexed property, and many device operations that
 * mostly return a byte status. Callers reach it through a runtime-created COM wrapper rather than
 * a managed class.
 */
namespace BrariZo
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Each value equals the number in its member's name, so (int)Currency_Notes.Eur_50 is 50.
    /// Casting an amount with no member, such as 30, still compiles but gives a value for which
    /// Enum.IsDefined returns false.
    /// </summary>
    [Guid("74E14390-411E-440C-87D1-64F18916E5CA")]
    public enum Currency_Notes
    {
        Eur_5 = 5,
        Eur_10 = 10,
        Eur_20 = 20,
        Eur_50 = 50,
        Eur_100 = 100,
        Eur_200 = 200,
        Eur_500 = 500
    }

    /// <summary>
    /// Starts at 1, so default(Idiomas) is 0, which matches no member. SetIdioma takes this type.
    /// </summary>
    [Guid("DA2AD685-632A-4486-AFF0-5FB0A04C3C79")]
    public enum Idiomas
    {
        Esp = 1,
        Eng = 2
    }

    /// <summary>
    /// The values 1, 4 and 8 are not contiguous, so a cast such as (DispLevels)2 names no member.
    /// StartUp's BrightLevel defaults to DP_High, which is 8.
    /// </summary>
    [Guid("9B2602A7-7126-4B00-989B-B141A5776152")]
    public enum DispLevels
    {
        DP_Low = 1,
        DP_Medium = 4,
        DP_High = 8
    }

    /// <summary>
    /// Values are implicit: LC_CoinHopper 0, LC_NotePayout 1, LC_BulkValidator 2. Inserting a
    /// member ahead of others would renumber the rest and change what GetFirmWareVersion and
    /// TestDevice receive.
    /// </summary>
    [Guid("ECC351EA-8B79-4055-BFEE-905AB6C3B06B")]
    public enum LC_Devices
    {
        LC_CoinHopper,
        LC_NotePayout,
        LC_BulkValidator
    }

    [Guid("A5BA5AD6-9F84-4A03-8360-A18143CB4D26")]
    public enum LC_Validation_Devices
    {
        /// <summary>
        /// LCV_Coins follows implicitly as 2. ResetCounter takes this type.
        /// </summary>
        LCV_Notes = 1,
        LCV_Coins
    }

    /// <summary>
    /// PM_MinValueSplit is 254 and PM_Auto is 255. StartUp's PayMode defaults to PM_MinValueSplit.
    /// </summary>
    [Guid("24466572-29CC-4749-97CC-D078F0F2A8C3")]
    public enum PayModes
    {
        PM_MinValueSplit = 0xfe,
        PM_Auto = 0xff
    }

    /// <summary>
    /// Uses the same 254 and 255 as PayModes. Because the two are distinct types, one can stand in
    /// for the other only through an explicit cast.
    /// </summary>
    [Guid("314C9219-764B-4828-BF0F-944CCE470F98")]
    public enum Speeds
    {
        SP_Low = 0xfe,
        SP_High = 0xff
    }

    [Guid("2547E22F-0B51-4E5B-A47E-570C2DFBA448")]
    public enum ConnTypes
    {
        HostMachine,
        BackOffice
    }

    /// <summary>
    /// Values are implicit, 0 and 1. CheckSmartFirmwareFile, EmptyCashBox, GetCashBoxValue and
    /// UpdateSmartFirmware take this type.
    /// </summary>
    [Guid("4083D50D-60D8-4DE0-A3A8-7149D853ABAC")]
    public enum LC_Smart_Devices
    {
        LCS_CoinHopper,
        LCS_NotePayout
    }

    [Guid("A82D2E15-1537-42C2-91DB-B1B9F2783329")]
    public enum LC_Smart_Devices_2
    {
        LCS2_CoinHopper,
        LCS2_NotePayout,
        /// <summary>
        /// Explicitly 5, so no member has 2, 3 or 4. Only EmptyDevice takes this type.
        /// </summary>
        LCS2_AllDevices = 5
    }

    /// <summary>
    /// ComImport means the runtime supplies the implementation by forwarding each InternalCall
    /// member to the COM object. Under the default dual interface type, the declaration order sets
    /// the vtable slot each member uses. Each DispId sets the id used for late-bound dispatch. For
    /// these reasons, members must not be reordered, removed or renumbered.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("F33DE67B-F6C4-4496-AA81-5DF69DC87D36")]
    public interface ElneNor___v3
    {
        /// <summary>
        /// The port getters return short, whereas Connect takes its ports as int.
        /// </summary>
        [DispId(0x680301f4)]
        short HostPort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f4)] get; }
        [DispId(0x680301f3)]
        string HostIP { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f3)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x680301f2)]
        short OfficePort { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f2)] get; }
        [DispId(0x680301f1)]
        BrariZo.ConnTypes ConnectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f1)] get; }
        [DispId(0x680301f0)]
        int SecuritySeed { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301f0)] get; }
        /// <summary>
        /// IndexerName("Property") keeps C# indexer syntax, obj[key], while the member is published
        /// under the name Property. Both get and set go to the same DispId.
        /// </summary>
        [IndexerName("Property")]
        [DispId(0x680301ef)]
        int this[[In] BrariZo.ElneNorProperty Propiedad] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ef)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ef)] [param: In] set; }
        [DispId(0x680301ee)]
        byte ErrorCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ee)] get; }
        [DispId(0x680301ed)]
        string ErrorDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x680301ed)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        /// <summary>
        /// Most operations report their outcome as a byte. This interface gives those values no
        /// meaning of its own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fb)]
        byte AbortTimer();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fc)]
        byte AcceptCoinSplit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fd)]
        byte AcceptWaitingNote();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301fe)]
        byte AlternateOperation([In] byte NumOperation);
        /// <summary>
        /// All four ports are [In, Out] refs, so the caller's variables go in and may come back
        /// overwritten. AutoDetectDevice passes the same four ports plus an int device.
        /// </summary>
        [DispId(0x600301ff), MethodImpl(MethodImplOptions.InternalCall)]
        byte AutoDetect([In, Out] ref byte Port_BulkValidator, [In, Out] ref byte Port_Display, [In, Out] ref byte Port_SmartHopper, [In, Out] ref byte Port_SmartPayout);
        /// <summary>
        /// CloseAfterClean is Optional with no DefaultParameterValue. For a COM interface, C# lets
        /// a caller leave it out along with the ref keyword; it then passes a temporary holding
        /// default(bool), which is false.
        /// </summary>
        [DispId(0x60030200), MethodImpl(MethodImplOptions.InternalCall)]
        byte CleanBulk([In] byte CleanMode, [Optional, In, Out] ref bool CloseAfterClean);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030201)]
        byte CloseAll();
        /// <summary>
        /// All four state values come back only through these ref bytes, not through the return
        /// value.
        /// </summary>
        [DispId(0x60030202), MethodImpl(MethodImplOptions.InternalCall)]
        byte CheckLevels([In, Out] ref byte LowLevelActive, [In, Out] ref byte HopperFull, [In, Out] ref byte CoinCashBoxState, [In, Out] ref byte NoteCashBoxState);
        /// <summary>
        /// FirmWareVersion and DataSet are marshaled as BSTRs in both directions, so their contents
        /// after the call are whatever the COM object writes back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030203)]
        byte CheckSmartFirmwareFile([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] BrariZo.LC_Smart_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
        /// <summary>
        /// When omitted, PayBack is passed as false through a temporary variable.
        /// </summary>
        [DispId(0x60030204), MethodImpl(MethodImplOptions.InternalCall)]
        byte Disable([In, Out, DefaultParameterValue(false), Optional] ref bool PayBack);
        [DispId(0x60030205), MethodImpl(MethodImplOptions.InternalCall)]
        byte DiscardOperation([In] byte Operation);
        [DispId(0x60030206), MethodImpl(MethodImplOptions.InternalCall)]
        byte DiscardPayOperation();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030207)]
        byte Display([In, MarshalAs(UnmanagedType.BStr)] string Line1, [In, MarshalAs(UnmanagedType.BStr)] string Line2, [In, Out, DefaultParameterValue(false), Optional] ref bool UseBigFont);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030208)]
        byte EmptyCashBox([In] BrariZo.LC_Smart_Devices Device_ID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        byte EmptyDevice([In] BrariZo.LC_Smart_Devices_2 Device_ID);
        /// <summary>
        /// Denoms and NumberToKeep are ref BSTR strings, as are Denoms and NumberOf in PaySpecific.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020a)]
        byte EmptyDeviceSpecific([In, Out, MarshalAs(UnmanagedType.BStr)] ref string Denoms, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NumberToKeep);
        [DispId(0x6003020b), MethodImpl(MethodImplOptions.InternalCall)]
        byte Enable();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020c)]
        byte ForceCoinLevel([In] int Value, [In] int Level, [In] bool AddToCurrentLevel);
        /// <summary>
        /// Value returns the result by ref. ResetValue defaults to false when omitted.
        /// </summary>
        [DispId(0x6003020d), MethodImpl(MethodImplOptions.InternalCall)]
        byte GetBrokenCents([In, Out] ref int Value, [In, Out, Optional, DefaultParameterValue(false)] ref bool ResetValue);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020e)]
        byte GetCashBoxLevel([In] int Value, [In, Out] ref int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020f)]
        byte GetCashBoxValue([In] BrariZo.LC_Smart_Devices Device_ID, [In, Out] ref int Value);
        /// <summary>
        /// ForceQuery has no explicit default, so an omitted argument is false. The same holds for
        /// TestOnly in Pay and PaySpecific.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030210)]
        byte GetCurrentLevel([In] int Value, [In, Out] ref int Level, [In, Out, Optional] ref bool ForceQuery);
        [DispId(0x60030211), MethodImpl(MethodImplOptions.InternalCall)]
        byte GetFirmWareVersion([In] BrariZo.LC_Devices device, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string FirmWareVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string DataSet);
        [DispId(0x60030212), MethodImpl(MethodImplOptions.InternalCall)]
        byte GetInhibitState([In] int Value, [In, Out] ref bool Inhibit);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030213)]
        byte GetInitialLevel([In] int Value, [In, Out] ref int Level);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030214)]
        byte GetMaxLevel([In] int Value, [In, Out] ref int Level);
        [DispId(0x60030215), MethodImpl(MethodImplOptions.InternalCall)]
        byte GetCounters([In, Out] ref int CoinCounter, [In, Out] ref int NoteCounter);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030216)]
        byte SaveConfiguration([In] byte ConfigID);
        [DispId(0x60030217), MethodImpl(MethodImplOptions.InternalCall)]
        byte IsDevicePresent();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030218)]
        byte ResetCounter([In] BrariZo.LC_Validation_Devices Device_ID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030219)]
        byte Pause();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021a)]
        byte Pay([In] int Value, [In, Out, Optional] ref bool TestOnly);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021b)]
        byte PaySpecific([In, Out, MarshalAs(UnmanagedType.BStr)] ref string Denoms, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string NumberOf, [In, Out, Optional] ref bool TestOnly);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021c)]
        byte RejectCoinSplit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021d)]
        byte RejectWaitingNote();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003021e)]
        byte Reset();
        [DispId(0x6003021f), MethodImpl(MethodImplOptions.InternalCall)]
        byte ReStart();
        [DispId(0x60030220), MethodImpl(MethodImplOptions.InternalCall)]
        byte SetInhibitState([In] int Value, [In] byte Inhibit);
        [DispId(0x60030221), MethodImpl(MethodImplOptions.InternalCall)]
        byte SetInitialLevel([In] int Value, [In] int Level);
        [DispId(0x60030222), MethodImpl(MethodImplOptions.InternalCall)]
        byte SetMaxLevel([In] int Value, [In] int Level);
        [DispId(0x60030223), MethodImpl(MethodImplOptions.InternalCall)]
        byte SoftClose();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030224)]
        byte SoftStart();
        /// <summary>
        /// A call of StartUp(true) with every optional argument left out passes 0 for all four
        /// ports, PM_MinValueSplit (254) for PayMode, SP_Low (254) for PaySpeed and DP_High (8) for
        /// BrightLevel. Each of these travels as a ref, so the caller can read back any value the
        /// object writes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030225)]
        byte StartUp([In] bool AutoDetect, [In, Out, Optional, DefaultParameterValue((byte) 0)] ref byte Port_BulkValidator, [In, Out, Optional, DefaultParameterValue((byte) 0)] ref byte Port_Display, [In, Out, Optional, DefaultParameterValue((byte) 0)] ref byte Port_SmartHopper, [In, Out, Optional, DefaultParameterValue((byte) 0)] ref byte Port_SmartPayout, [In, Out, Optional, DefaultParameterValue(BrariZo.PayModes.PM_MinValueSplit)] ref BrariZo.PayModes PayMode, [In, Out, DefaultParameterValue(BrariZo.Speeds.SP_Low), Optional] ref BrariZo.Speeds PaySpeed, [Optional, DefaultParameterValue(BrariZo.DispLevels.DP_High), In, Out] ref BrariZo.DispLevels BrightLevel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030226)]
        byte StartUpWithConfig([In] byte ConfigID);
        /// <summary>
        /// Returns a short, unlike the byte results of the other operations.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030227)]
        short State();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030228)]
        byte TestDevice([In] BrariZo.LC_Devices Device_ID);
        /// <summary>
        /// This member, ValueIN, ValueOUT and ValueToCashBox each return an int. When omitted,
        /// their ref Operation argument defaults to 0xff, which is 255.
        /// </summary>
        [DispId(0x60030229), MethodImpl(MethodImplOptions.InternalCall)]
        int TargetValue([In, Out, Optional, DefaultParameterValue((byte) 0xff)] ref byte Operation);
        [DispId(0x6003022a), MethodImpl(MethodImplOptions.InternalCall)]
        byte Totalize([In] int Total_Value, [In, Out, Optional, DefaultParameterValue(false)] ref bool AutoClose);
        [DispId(0x6003022b), MethodImpl(MethodImplOptions.InternalCall)]
        byte UpdateSmartFirmware([In, MarshalAs(UnmanagedType.BStr)] string FullPathFile, [In] BrariZo.LC_Smart_Devices device);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022c)]
        int ValueIN([In, Out, Optional, DefaultParameterValue((byte) 0xff)] ref byte Operation);
        [DispId(0x6003022d), MethodImpl(MethodImplOptions.InternalCall)]
        int ValueOUT([In, Out, Optional, DefaultParameterValue((byte) 0xff)] ref byte Operation);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022e)]
        int ValueToCashBox([In, Out, Optional, DefaultParameterValue((byte) 0xff)] ref byte Operation);

        /// <summary>
        /// Takes the same items that HostIP, HostPort, OfficePort, ConnectionType and SecuritySeed
        /// expose as read-only properties.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003022f)]
        byte Connect([In, MarshalAs(UnmanagedType.BStr)] string HostIP, [In] int HostPort, [In] int OfficePort, [In] BrariZo.ConnTypes ConnectionType, [In] int SecuritySeed);
        /// <summary>
        /// Disconnect and Terminate return void, so they report no status byte.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030230)]
        void Disconnect();
        [DispId(0x60030231), MethodImpl(MethodImplOptions.InternalCall)]
        void Terminate();
        [DispId(0x6003023a), MethodImpl(MethodImplOptions.InternalCall)]
        byte ActivateRefillMode();
        [DispId(0x6003023b), MethodImpl(MethodImplOptions.InternalCall)]
        byte SetLogPath([In, MarshalAs(UnmanagedType.BStr)] string NewPath);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003024a)]
        byte SetIdioma([In] BrariZo.Idiomas Idioma);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030251)]
        byte SetDisplayText([In] byte Code, [In, MarshalAs(UnmanagedType.BStr)] string newText);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030258)]
        byte AutoDetectDevice([In, Out] ref byte Port_BulkValidator, [In, Out] ref byte Port_Display, [In, Out] ref byte Port_SmartHopper, [In, Out] ref byte Port_SmartPayout, [In] int device);
        /// <summary>
        /// The BSTR result is marshaled into a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030259)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetNumDevices();
        /// <summary>
        /// ID is an [In, Out] BSTR, so the caller's string goes in and is replaced by whatever the
        /// object returns.
        /// </summary>
        [DispId(0x60030261), MethodImpl(MethodImplOptions.InternalCall)]
        byte GetUnikeID([In, Out, MarshalAs(UnmanagedType.BStr)] ref string ID);
    }
}
