/*
 * Byte codes for belt printer commands. The numbering has gaps: 4, 6 to 8, 10 to 21 and others are
 * unused, so a byte cast to this type may match no member. Codes from 131 up still fit the byte
 * base.
 */
namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
	using GALVONIA.WelraNor.Hermes.Commands;

	using GALVONIA.WelraNor.RalraRia;
	using GALVONIA.WelraNor.RalraRia.Classic;
	using GALVONIA.WelraNor.Utils.Hermes;

	using GALVONIA.WelraNor.Devices;

	internal enum BeltPrinterCommand : byte
	{
		ClearBuffer		= 1,
		PrintOutJob		= 2,
		PrintText		= 3,
		SelectFont		= 5,
		PrintModeSetup	= 9,
		MarkerFeed		= 22,
		PrintStoredImage = 25,
		PaperFeed		= 27,
		PrintTextFile	= 28,
		SetTabs			= 131,
		DownloadBitmapImage	=133,
		SetCodepage		= 134,
		SetBTLinkReleaseTimeout = 135,
		SelectBarcode1d =	136,
		SelectBarcode2d =	137,
		PrintBarcode	=	138,
		PrintLongBarcode =	139,
	}	
}
