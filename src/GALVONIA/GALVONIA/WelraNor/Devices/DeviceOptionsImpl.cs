/*
 * Turns the capability bits of a power-on telegram into availability flags for optional hardware.
 * The constructor tests bits of byte 2 and, for long enough telegrams, bits of byte 20. Any flag
 * not set there stays false, and the public setters let other code overwrite the decoded values
 * afterward.
 */
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Devices
{
	class DeviceOptionsImpl : IDeviceOptions
	{
		internal DeviceOptionsImpl(ITelegramType0 powerOnTele)
		{
			byte[] data = powerOnTele.TelegramData;

			// Telegrams shorter than 3 bytes leave every flag false. For example, data[2] = 0x0B
			// sets order card (0x01), barcode scanner (0x02) and Bluetooth (0x08), and leaves bit
			// 0x04 ignored.
			if (data.Length >= 3)
			{
				if ((data[2] & (byte)(0x01)) > 0)
				{
					OrderCardAvailable = true;
				}

				if ((data[2] & (byte)(0x02)) > 0)
				{
					BarcodeScannerAvailable = true;
				}

				if ((data[2] & (byte)(0x08)) > 0)
				{
					BluetoothAvailable = true;
				}

				// Byte 20 is read only when the telegram has at least 22 bytes, so a 21-byte
				// telegram leaves the magnetic card, ISO and Legic flags false.
				if (data.Length >= 22)
				{
					if ((data[20] & (byte)(0x01)) > 0)
					{
						MagneticCardReaderAvailable = true;
					}

					if ((data[20] & (byte)(0x02)) > 0)
					{
						ISOTransponderAvailable = true;
					}

					if ((data[20] & (byte)(0x04)) > 0)
					{
						LegicTransponderAvailable = true;
					}
				}
			}
		}

		private bool _bluetoothAvailable = false;
		public bool BluetoothAvailable
		{
			get { return _bluetoothAvailable; }
			set { _bluetoothAvailable = value; }
		}
		private bool _ordercardAvailable = false;
		public bool OrderCardAvailable
		{
			get { return _ordercardAvailable; }
			set { _ordercardAvailable = value; }
		}
		private bool _magneticCardReaderAvailable = false;
		public bool MagneticCardReaderAvailable
		{
			get { return _magneticCardReaderAvailable; }
			set { _magneticCardReaderAvailable = value; }
		}
		private bool _isoTransponderAvailable = false;
		public bool ISOTransponderAvailable
		{
			get { return _isoTransponderAvailable; }
			set { _isoTransponderAvailable = value; }
		}
		private bool _legicTransponderAvailable = false;
		public bool LegicTransponderAvailable
		{
			get { return _legicTransponderAvailable; }
			set { _legicTransponderAvailable = value; }
		}
		private bool _barcodeScannerAvailable = false;
		public bool BarcodeScannerAvailable
		{
			get { return _barcodeScannerAvailable; }
			set { _barcodeScannerAvailable = value; }
		}
	}
}
