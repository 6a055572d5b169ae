using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Text;

using GALVONIA.WelraNor;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Classic;
using GALVONIA.WelraNor.ProtocolLayer;

using GALVONIA.WelraNor.Utils;


namespace GALVONIA.WelraNor.Classic
{
  /// <summary>
  /// Provides functionalities to process an incoming classic instruction telegram. 
  /// </summary>
internal class ClassicManager : IDisposable, IDefaultEncodingProvider
  {
    #region private members
		internal class DefaultEncodingProvider : IDefaultEncodingProvider
		{
			public Encoding DefaultEncoding 
			{
				get { return _defaultEncoding; }
				set
				{
					_defaultEncoding = value;
				}
			}
			
			private Encoding _defaultEncoding = Encoding.GetEncoding(850);
		}
		
		internal class DefaultDeviceFactory : IDeviceFactory
		{
			private readonly DefaultEncodingProvider _defaultEncodingProvider;
			
			public DefaultDeviceFactory(DefaultEncodingProvider defaultEncodongProvider)
			{
				_defaultEncodingProvider = defaultEncodongProvider;
			}
			
			public ICommonClassicDeviceInternal CreateCommonDevice(IDevice dev)
			{
				return new CommonClassicDevice(dev, _defaultEncodingProvider);
			}
		}
		
		private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.ClassicManager");

    private Dictionary<int, ICommonClassicDeviceInternal> _classicDevices = new Dictionary<int, ICommonClassicDeviceInternal>();
		private GALVONIA.WelraNor.Devices.IDeviceRepository _devRepo;
		
		private IDeviceFactory _deviceFactory;
		private DefaultEncodingProvider _defaultEncodingProvider;
		
    /// <summary>
    /// Gets/sets the default encoding for text sent to/from Classic devices.
    /// </summary>
		public Encoding DefaultEncoding 
		{
		    get { return _defaultEncodingProvider.DefaultEncoding; }
		    set
		    {
		    	_defaultEncodingProvider.DefaultEncoding = value;
		    }
		}

    #endregion

    #region public members
    #region events and delegates
	  /// <summary>
	  /// An exception happened in the managers threads
	  /// </summary>
	  internal event EventHandler<ErrorProviderEventArgs> ErrorProvider;

    /// <summary>
    /// Power On telegram was received.
    /// </summary>
    public event EventHandler<ReceivedTelegramEventArgs> PowerOn;
    #endregion

    #endregion
    /// <summary>
    /// Constructor allowing to inject a device repository, for testing purposes.
    /// </summary>
    internal ClassicManager(DefaultEncodingProvider defaultEncodingProvider, IDeviceRepository devRepo, IDeviceFactory deviceFactory)
    {
    	_defaultEncodingProvider = defaultEncodingProvider;
    	_deviceFactory = deviceFactory;
			_devRepo = devRepo;
			_devRepo.NewDevice += _devRepo_NewDevice;
		}

    /// <summary>
    /// Frees up all resources held by the instance.
    /// </summary>
    public virtual void Dispose()
    {
      Dispose(true);
    }

    /// <summary>
    /// Frees up all resources held by the instance, as needed.
    /// </summary>
    /// <param name="disposing">True to dispose all managed resources.</param>
    protected virtual void Dispose(bool disposing)
    {
      if (disposing)
      {
        foreach (KeyValuePair<int, ICommonClassicDeviceInternal> i in _classicDevices)
        {
          i.Value.Dispose();
        }
      }
    }

    #region private methods
    /// <summary>
    /// Handles the NewDevice event of the DeviceRepository instance providing the full backend API.
    /// </summary>
    private void _devRepo_NewDevice(object sender, GALVONIA.WelraNor.Devices.DeviceEventArgs e)
    {
      _logger.Debug("NEW DEVICE {0}", e.Device.DeviceType);
      // subscribe to the received telegram event of the device
			if (e.Device is ClassicDeviceImpl)
			{
				ClassicDeviceImpl cldev = e.Device as ClassicDeviceImpl;
				cldev.ReceivedTelegram += cldev_ReceivedTelegram;
			}
    }
		
		private void cldev_ReceivedTelegram(object sender, GALVONIA.WelraNor.Utils.ReceivedTelegramEventArgs e)
		{
			int len = 0;
			byte showValue;
			
			IDevice dev = sender as IDevice;
			if (dev == null)
				return;
				
			byte[] data = e.Telegram.Data.RawData;

			ITelegramType0 tele = (ITelegramType0)e.Telegram;
			switch (tele.Instruction)
			{
				case Type0_Instruction.GALVONIA_POWER_ON_INSTR:
					// make sure that instruction 0 telegrams used by new 
					// non-powered device not by mistake interpreted as POWER_ON or generates device new events.
					len = e.Telegram.Data.RawDataLength;
					if (len >= 5 && len <= 10) 
						_logger.Debug("Power On from OMT");
				else if (len >= 3) {
					showValue = (byte) (data[2] & 0xe0);
					switch ((byte)(showValue)) {
						case 0x00: {
								_logger.Debug("Power On from LEO");
								break;
							}
						case 0x80: {
								_logger.Debug("Power On from DON");
								break;
							}
						case 0x40: {
								_logger.Debug("Power On from MAX");
								break;
							}
						case 0x20: {
								_logger.Debug("Power On from LEO2");
								break;
							}
						default: {
								_logger.Debug("Power On from unknown device.");
								return;
							}
					}
				} else {
								_logger.Debug("Old firmware version.");
					return;
				}

					if (!_classicDevices.ContainsKey(dev.SerialNumber))
						CreateNewDevice(dev);
					_classicDevices[dev.SerialNumber].ProcessPowerOn(tele);					
				break;
				
				case Type0_Instruction.RF_PRINTER_STATUS_INSTR:
					HandleRfPrinterStatusInstr(dev, tele);
					break;
					
				default:
					if (_classicDevices.ContainsKey(dev.SerialNumber))
						_classicDevices[dev.SerialNumber].ProcessTelegram(tele);
					else
						_logger.Debug("Telegram from unsupported device type.");
					break;
			}
		}
		
		private ICommonClassicDeviceInternal CreateNewDevice(IDevice dev)
		{
			ICommonClassicDeviceInternal commonDevice = _deviceFactory.CreateCommonDevice(dev);
			commonDevice.ReceivedPowerOn += commonDev_ReceivedPowerOn;
			commonDevice.ErrorProvider += commonDev_OnErrorProvider;
			_classicDevices.Add(dev.SerialNumber, commonDevice);
			return commonDevice;
		}

		private void commonDev_OnErrorProvider(object sender, ErrorProviderEventArgs e)
		{
			if (ErrorProvider != null)
			{
				ErrorProvider(sender, e);
			}
		}
		
		private void HandleRfPrinterStatusInstr(IDevice dev, ITelegramType0 telegram)
		{
			// Set Activate-Flag for RF-Printer
			byte[] data = telegram.Data.RawData;
			if (data == null || data.Length < 3 || telegram.Data.RawDataLength < 3)
			{
				_logger.Debug("RF_PRINTER_STATUS_INSTR telegram too short.");
				return;
			}
			if (_classicDevices.ContainsKey(dev.SerialNumber))
			{
				if ((data[2] & 0x80) != 0)
				{
					_logger.Debug("Power On from RF PRINTER");
					_classicDevices[dev.SerialNumber].ProcessPowerOn(telegram);
				}
				else
				{
					_logger.Debug("RF_PRINTER_STATUS_INSTR");
					_classicDevices[dev.SerialNumber].ProcessTelegram(telegram);	
				}	
			}
			else
			{ // Handles the device since actually no POWER_ON from Printer is sent
				if ((data[2] & 0x01) != 0) // Check if powered on. Value is used for printers.
				{
					ICommonClassicDeviceInternal commonDev = CreateNewDevice(dev);
					
					ITelegramType0 t0 = ProtocolFactory.CreateTelegramType0(dev.SerialNumber, Type0_Instruction.ASCII_SCREEN_INSTR);
					commonDev.SendInternal(t0);
					
					_logger.Debug("Generate Power On for RF PRINTER");
					_classicDevices[dev.SerialNumber].ProcessPowerOn(telegram);
				}
			}
		}
		
    /// <summary>
    /// Called from CommonClassicDev to issue the PowerOn event.
    /// </summary>
		private void commonDev_ReceivedPowerOn(object sender, ReceivedTelegramEventArgs e)
		{
			if (PowerOn != null)
			{
				PowerOn(this, e);
				e.Device.Transmit();
			}
		}


    #endregion
  }
}
