/*
 * Enums for a Bluetooth belt printer service. A zeroed BTServiceType reads as BELTPRINTER, not
 * UNKNOWN.
 */
namespace GALVONIA.WelraNor.Hermes.Bluetooth
{
	
	
	public enum BTServiceType
	{
		BELTPRINTER = 0x0000,
		UNKNOWN = 0xffff
	}

	

	internal enum BlueToothBeltPrinterEvent
	{
		PrintOutJobResponse			= 0x0002,
		GeneralErrorReponse			= 0x0003,
	}

	internal enum BluetoothBeltPrinterCommand
	{
		Send						= 0x0001,
	}
}
