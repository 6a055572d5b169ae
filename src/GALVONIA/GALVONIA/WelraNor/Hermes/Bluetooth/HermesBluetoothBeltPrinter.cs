/*
 * Byte-backed enums that set belt printer fonts, rotation, size, barcodes and codepages, plus
 * int-backed error and job result codes. Many values are ordinal positions, not the quantity
 * named, so they must be mapped before use as numbers. Several enums skip zero, so their default
 * matches no member.
 */
namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
	using System.Drawing.Imaging;


	
	


	

	#region Command Setup

	/// <summary>
	/// font type
	/// </summary>
	public enum BeltPrinterFontType:byte
	{
		/// <summary>
		/// The values are 0x01 and 0x08 with nothing between, so zero matches neither member.
		/// </summary>
		NormalSizeCharacters =			0x01,
		NormalSizeExternalCharacters =	0x08
	}

	/// <summary>
	/// font rotation
	/// </summary>
	public enum BeltPrinterFontRotation:byte
	{
		/// <summary>
		/// Each value times 90 gives the angle: Degrees270 is 3, and 3 × 90 = 270.
		/// </summary>
		NoRotation		= 0x0,
		Degrees90		= 0x1,
		Degrees180		= 0x2,
		Degrees270		= 0x3
	}

	/// <summary>
	/// font size
	/// </summary>
	public enum BeltPrinterFontSize:byte
	{
		/// <summary>
		/// Values run 1 to 8 in half-character steps, so the scale is the value ÷ 2. FourCharacters
		/// is 8, and 8 ÷ 2 = 4.
		/// </summary>
		HalfCharacter			= 0x01,
		SameScale				= 0x02,
		OneAndHalfCharacter		= 0x03,
		TwoCharacters			= 0x04,
		TwoAndHalfCharacters	= 0x05,
		ThreeCharacters			= 0x06,
		ThreeAndHalfCharacters	= 0x07,
		FourCharacters			= 0x08
	}
	#endregion

	#region Barcode


	/// <summary>
	/// Counts up from 1, so CODE128 is 6 and zero names no kind.
	/// </summary>
	internal enum Barcode1DKind:byte
	{
		Interleaved2of5 = 1,
		CODE39,
		NW7_COBAR,
		UPC_EAN_JAN8,
		UPC_EAN_JAN13,
		CODE128
	}

	/// <summary>
	/// Belegung für Barcode-Rotation. Stand 16.10.03 gibt es nicht zu 90° und 270° (spiegelvertauscht zu 0° und 180°),
	/// es wurde eine geeignete Alternative gefunden!
	/// </summary>
	internal enum BeltPrinterBarCodeRotation:byte
	{
		DegreeRotation0	=	0,
	}

	
	internal enum BeltPrinter2DBar:byte
	{
		MaxiCode	= 1,
		PDF417		= 2,
		QRCode		= 3
	}

	/// <summary>
	/// laut BTBP-Dokumentation gibt es (im Moment) nur eine Belegung für MaxiCode Error Correction
	/// </summary>
	internal enum BeltPrinterBarMaxiCodeErrorCorrection:byte
	{
		MaxiCodeDefault = 0
	}

	internal enum BeltPrinterBarMaxiCodeSymbolType:byte
	{
		/// <summary>
		/// Not in declaration order: Mode4 is 0, so a zeroed value reads as Mode4.
		/// </summary>
		Mode2 = 2,
		Mode4 = 0
	}

	internal enum BeltPrinterBarPDF417ErrorCorrection:byte
	{
		PDF417RecoveryLevel0 = 0,
		PDF417RecoveryLevel1,
		PDF417RecoveryLevel2,
		PDF417RecoveryLevel3,
		PDF417RecoveryLevel4
	}

	internal enum BeltPrinterBarPDF417ModuleHeight:byte
	{
		Dot1 = 1,
		Dot2,
		Dot3,
		Dot4,
		Dot5,
		Dot6,
		Dot7,
		Dot8,
		Dot9
	}

	internal enum BeltPrinterBarPDF417ModuleWidth:byte
	{
		Dot1 = 1,
		Dot2,
		Dot3
	}

	public enum BeltPrinterBarQRCodeErrorCorrection:byte
	{
		/// <summary>
		/// Ordinals 0 to 3, not percentages: Recovery25 is 2.
		/// </summary>
		Recovery7 = 0,
		Recovery15,
		Recovery25,
		Recovery30
	}

	public enum BeltPrinterBarQRCodeModuleSize:byte
	{
		/// <summary>
		/// The value equals the module size in dots, 2 to 8.
		/// </summary>
		Dot2 = 2,
		Dot3,
		Dot4,
		Dot5,
		Dot6,
		Dot7,
		Dot8
	}

	public enum BeltPrinterBarQRCodeType:byte
	{
		Model1 = 0,
		Model2
	}

	#endregion

	#region Codepages
	public enum BeltPrinterCodepage:byte
	{
		/// <summary>
		/// Ordinal positions 0 to 6, not codepage numbers. ANSI_Windows_1252 is 4, so it must be
		/// mapped before an encoding lookup by 1252.
		/// </summary>
		OEM_850 = 0,
		OEM_852,
		ANSI_Windows_1250,
		ANSI_Windows_1251,
		ANSI_Windows_1252,
		ANSI_Windows_1253,
		ANSI_Windows_1257
	}

	#endregion

	#region Printer result code / general error

	public enum BeltPrinterGeneralErrorCode
	{
		/// <summary>
		/// Values group by high byte (0x01xx to 0x05xx, 0xFCxx, 0x10xx). Only OMBT_NO_ERROR is
		/// zero.
		/// </summary>
		OMBT_NO_ERROR							= 0x0000,
		OMBT_COMMUNICATION_ERROR				= 0x0101,
		OMBT_MODULE_ERROR						= 0x0102,
		OMBT_MODULE_POWERED_DOWN_NOT_POSSIBLE	= 0x0103,
		OMBT_TTY_ERROR							= 0x0104,
		OMBT_TRANSPONDER_DATA_ERROR				= 0x0201,
		OMBT_NOREACH_OF_RDEV					= 0x0202,
		OMBT_NO_OM_RDEV							= 0x0203,
		OMBT_NO_SPP_RDEV						= 0x0204,
		OMBT_NO_RFCOMM_RDEV						= 0x0205,
		OMBT_SECURITY_ERROR						= 0x0206,
		OMBT_SDAP_LINK_ERROR					= 0x0207,
		OMBT_KEY_LINK_MEMORY_FULL				= 0x0208,
		OMBT_INITIALIZATION_ERROR				= 0x0301,
		OMBT_SEARCH_FRIENDLYNAME_ERROR			= 0x0401,
		OMBT_PIN_ERROR							= 0x0402,
		OMBT_TESTDATA_BUFFER_OVERFLOW			= 0x0403,
		OMBT_PRINT_OUT_JOB_ACTIVE				= 0x0404,
		OMBT_LINK_LOST							= 0x0501,
		OMBT_REMOTE_DEV_NOT_CONNECTABLE			= 0x0502,
		OMBT_WRONG_CONNECTION_DATA				= 0x0001,
		OMBT_AUTH_MISSING						= 0x0002,
		OMBT_INIT_MISSING						= 0x0003,
		OMBT_UNKNOWN_COMMAND					= 0x0004,
		OMBT_CPRINTER_DATA_ERROR				= 0xFC00,
		OMBT_CPRINTER_UNDEFINED_DATA			= 0xFC01,
		OMBT_CPRINTER_FLASH_OVERFLOW			= 0xFC02,
		OMBT_CPRINTER_SOL_BUFFER_OVERFLOW		= 0xFC03,
		OMBT_BITMAP_NOT_OPEN					= 0x1010,
		OMBT_BITMAP_NOT_READ					= 0x1011,
		OMBT_BITMAP_NOT_CLOSE					= 0x1012,
		OMBT_BITMAP_NO_BITMAP					= 0x1013,
		OMBT_BITMAP_TOO_WIDE					= 0x1014,
		OMBT_BITMAP_TOO_HIGH					= 0x1015,
		OMBT_BITMAP_WRONG_COLOR_DEPTH			= 0x1016,
		OMBT_FONT_NOT_OPEN						= 0x1030,
		OMBT_FONT_NOT_READ						= 0x1031,
		OMBT_FONT_NOT_CLOSE						= 0x1032,
		OMBT_FONT_NO_FONT						= 0x1033,
		OMBT_UTF8_ASCII_UNKNOWN_CODEPAGE		= 0x1050,
		OMBT_UTF8_ASCII_CONV_ERROR				= 0x1051,
		OMBT_LONG_LINK_RELEASE_NOT_SUPP			= 0x1070
	}
	
	public enum BeltPrinterJobResultCode
	{
		/// <summary>
		/// 0x0000 + 0xAAFF = 0xAAFF, so success is not zero, and a zeroed result names no member.
		/// </summary>
		OKAY						= (int)BeltPrinterGeneralErrorCode.OMBT_NO_ERROR					+ 0xAAFF,
		/// <summary>
		/// Takes the general code's value, so PRINTER_NOT_FOUND is 1 and USER_ABORTED is 2. Casting
		/// those two general codes to this enum lands on these names.
		/// </summary>
		PRINTER_NOT_FOUND			= (int)BeltPrinterGeneralErrorCode.OMBT_WRONG_CONNECTION_DATA,
		USER_ABORTED				= (int)BeltPrinterGeneralErrorCode.OMBT_AUTH_MISSING,
		/// <summary>
		/// Printer status codes run 0xFE01 to 0xFE08, then jump to 0xFE10.
		/// </summary>
		PRINTER_COVER_OPEN			= 0xFE01,
		OUT_OF_PAPER				= 0xFE02,
		START_MARKER_OF_PAPER_NOT_FOUND	= 0xFE03,
		THERMAL_HEAD_TEMPERATURE_ABNORMAL =	0xFE04,
		MEMORY_ERROR				= 0xFE05,
		LOW_BATTERY					= 0xFE06,
		GENERAL_ERROR				= 0xFE07,
		MCU_ERROR					= 0xFE08,
		NO_RESPONSE					= 0xFE10
	}
	#endregion

}
