/*
 * Declares the barcode scanner contract. StartScan begins a scan with a timeout, option flags and
 * the symbologies to accept, and CancelScan stops it. Both return void, so within this interface
 * results arrive only through ScanResultReceived.
 */
namespace GALVONIA.WelraNor.Hermes.BarcodeScanner
{
	using System;

	public enum BarcodeScanResult : byte
	{
		SUCCESS		= 0,
		TIMEOUT		= 1,
		CANCELLED	= 2,
		IO_ERROR	= 3
	}

	/// <summary>
	/// Flags combine bitwise, so ILLUMINATION_ENABLED | AIMER_ENABLED is 0x0003. NONE is zero, so
	/// no option is set by default.
	/// </summary>
	[Flags]
	public enum BarcodeScannerOption
	{
		NONE					= 0,
		ILLUMINATION_ENABLED	= 0x0001,
		AIMER_ENABLED			= 0x0002,
		REPEAT_SCANNING			= 0x0004
	}

	/// <summary>
	/// Fifty members numbered 0 to 49 without gaps; AztecCode, at 0, is the default.
	/// </summary>
	public enum BarcodeType
	{
		AztecCode				= 0,
		Codabar					= 1,
		Code11					= 2,
		Code128					= 3,
		Code39					= 4,
		Code49					= 5,
		Code93_93i				= 6,
		EAN_UCC_Composite		= 7,
		DataMatrix				= 8,
		EAN_8					= 9,
		EAN_13					= 10,
		Interleaved2of5			= 11,
		MaxiCode				= 12,
		MicroPDF417				= 13,
		OCR_US_MoneyFont_MICRE13B_SEMIFont_OCR_A_OCR_B = 14,
		PDF417					= 15,
		Postnet					= 16,
		QRCode					= 17,
		ReducedSpaceSymbology_RSS_14_RSS_Limited_RSS_Expanded = 18,
		UPC_A					= 19,
		UPC_E0					= 20,
		UPC_E1					= 21,
		ISBT					= 22,
		BritishPost				= 23,
		CanadianPost			= 24,
		AustralianPost			= 25,
		Straight2of5Industrial	= 26,
		Codablock				= 27,
		JapanesePost			= 28,
		PlanetCode				= 29,
		KIX_Netherlands_Post	= 30,
		MSI						= 31,
		TLC39					= 32,
		TriopticCode			= 33,
		Code32Pharmaceutical	= 34,
		Straight2of5IATA		= 35,
		Matrix2of5				= 36,
		PlesseyCode				= 37,
		ChinaPost				= 38,
		KoreaPost				= 39,
		Telepen					= 40,
		Code16K					= 41,
		PosiCode				= 42,
		CouponCode				= 43,
		USPS_4CB				= 44,
		UPU						= 45,
		LabelCode4_5			= 46,
		GS1_128					= 47,
		HanXin					= 48,
		GridMatrix				= 49
	}

	public interface IBarcodeScanner
	{
		/// <summary>
		/// If no barcodeTypes are passed, params supplies an empty array, not null. As a byte,
		/// timeout cannot exceed 255.
		/// </summary>
		void StartScan(byte timeout, BarcodeScannerOption flags, params BarcodeType[] barcodeTypes);
		void CancelScan();

		event EventHandler<BarcodeScanResultEventArgs> ScanResultReceived;
	}
}
