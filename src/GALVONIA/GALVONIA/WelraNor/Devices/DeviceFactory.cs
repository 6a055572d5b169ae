/*
 * Turns a received telegram, or an explicit type and serial number, into a device object bound to
 * the given output and input channels. A telegram first goes through GetDeviceType, which reads
 * the power-on instruction, the payload length and the masked type bits, or looks up login and
 * router telegrams by serial number through GetNetworkDeviceType. The resulting type then picks
 * the device class in a single switch. Every device created is given its command builder before it
 * is returned. Unknown or failing cases give null or UNDEFINED, except SOL on the public
 * type-based overload, which throws.
 */
using System;
using NLog;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.Core;


namespace GALVONIA.WelraNor.Devices
{
    internal class DeviceFactory : IDeviceFactory
    {
        /// <summary>
        /// Keeps the top three bits of a byte, so 0xA5 becomes 0xA0; only eight results are
        /// possible, 0x00 through 0xE0 in steps of 0x20.
        /// </summary>
        const int DeviceTypeMask = 0xE0; // depending on the GALVONIADeviceType mask the first 3 bits

        /// <summary>
        /// Static, so the static type-detection methods can log through it as well.
        /// </summary>
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.OMDeviceManagement");

        public DeviceFactory()
        {
           
        }

        #region IDeviceFactory Members

        /// <summary>
        /// Only type 0 telegrams can describe a device; any other telegram kind returns null
        /// without logging.
        /// </summary>
        public IDevice CreateDevice(ITelegram powerOnTele, IOMCommOut output, IOMCommIn input)
        {
            if (powerOnTele is ITelegramType0)
            {
                return CreateDevice((ITelegramType0)powerOnTele, output, input);
            }

            return null;
        }

        /// <summary>
        /// Passes null as the power-on telegram, so MAX, DON and LEO_2 devices are built without
        /// one; unlike the telegram path, exceptions such as the one for SOL reach the caller.
        /// </summary>
        public IDevice CreateDevice(GALVONIADeviceType devType, int serialnumber, Utils.IOMCommOut output, Utils.IOMCommIn input)
        {
            return CreateDevice(devType, serialnumber, output, input, null);
        }

        private IDevice CreateDevice(GALVONIADeviceType devType, int serialnumber, Utils.IOMCommOut output, Utils.IOMCommIn input, ITelegramType0 powerOnTele)
        {
            DeviceImpl dev = null;

            // Only MAX, DON, LEO_2 and the RF printer receive the power-on telegram; the other
            // classes get only the serial number and the channels.
            switch (devType)
            {
                case GALVONIADeviceType.MAX:
                    dev = new MaxDevice(serialnumber, output, input, powerOnTele);
                    break;

                case GALVONIADeviceType.DON:
                    dev = new DonDevice(serialnumber, output, input, powerOnTele);
                    break;

                case GALVONIADeviceType.LEO_2:
                    dev = new Leo2Device(serialnumber, output, input, powerOnTele);
                    break;

                case GALVONIADeviceType.LEO:
                    dev = new LeoDevice(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.OMT:
                    dev = new OmtDevice(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.SOL:
                    // GetDeviceType reports HERMES as SOL, so a power-on telegram of that type
                    // ends here, and the catch in the telegram overload logs it and returns null.
                    throw new InvalidOperationException("Device factory can not create a Hermes device");

                case GALVONIADeviceType.ROUTER:
                    dev = new Router(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.ROUTER_LIGHT:
                    dev = new RouterLight(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.ROUTER_OMT:
                    dev = new RouterOMT(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.OMT_BASE:
                    dev = new SlaveOMT(serialnumber, output, input);
                    break;

                case GALVONIADeviceType.OMB:
                    dev = new OMB(GALVONIADeviceType.OMB, serialnumber, output, input);
                    break;

                case GALVONIADeviceType.OMB_SLAVE:
                    dev = new OMB(GALVONIADeviceType.OMB_SLAVE, serialnumber, output, input);
                    break;

                case GALVONIADeviceType.OM_RF_PRINTER:
                    dev = new ClassicDeviceImpl(GALVONIADeviceType.OM_RF_PRINTER, serialnumber, output, input, powerOnTele);
                    break;

                // Reached only through the public type-based overload, since GetDeviceType never
                // returns HERMES.
                case GALVONIADeviceType.HERMES:
                    _logger.Warn("Generic (unknown) HERMES device detected. SNR=" + serialnumber + "; PwOnTel=" + powerOnTele);
                    return null;

                // UNDEFINED and any type without a case leave here, before the builder step, so
                // dev is never null below.
                default:
                    return null;
            }

            // Runs after construction because the builder is created from the finished device.
            dev.CommandsInterface = RalraRia.CommandSequenceBuilder.CreateCommandBuilder(dev);

            return dev;
        }

        /// <summary>
        /// Creates a new device
        /// </summary>
        /// <param name="powerOnTele">The power on telegram or null, when the type can not be retrieved or the type is not relevant</param>
        /// <returns></returns>
        private IDevice CreateDevice(ITelegramType0 powerOnTele, IOMCommOut output, IOMCommIn input)
        {
            // Stays null if detection or construction throws, so the caller gets null instead of
            // an exception.
            DeviceImpl dev = null;
            _logger.Debug("OMDeviceManagementFactory.OMDeviceManagementFactory start");

            try
            {
                GALVONIADeviceType devType = GetDeviceType(powerOnTele);
                dev = (DeviceImpl)CreateDevice(devType, powerOnTele.SerialNumber, output, input, powerOnTele);

                _logger.Debug("OMDeviceManagementFactory.OMDeviceManagementFactory end");
            }
            catch (Exception ex)
            {
                // Catches every exception, including the one thrown for SOL, and logs it at error
                // level.
                _logger.Error("Failed to create device ex=" + ex.ToString());
            }

            return dev;
        }

        // will get called when the power on tele is not known
        public static GALVONIADeviceType GetDeviceType(ITelegram powerOnTele)
        {
            // Any exception inside, such as a payload shorter than three bytes at the masked read,
            // falls to the outer catch and gives UNDEFINED.
            try
            {
                if (powerOnTele is ITelegramType0)
                {
                    ITelegramType0 type0 = (ITelegramType0)powerOnTele;

                    // Get the device data.
                    byte[] deviceTypeData = type0.TelegramData;

                    // Check that instruction is power on
                    if (type0.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
                    {
                        // Check the length of the telegram to determine if it is Leo, Don, or Max.
                        if (deviceTypeData.Length <= 4
                            || deviceTypeData.Length > 10)
                        {
                            // Power-on payloads of at most 4 or more than 10 bytes carry the type
                            // in the third byte; for example 0x47 & 0xE0 = 0x40, which is then
                            // cast to the enum.
                            int type = deviceTypeData[2] & DeviceTypeMask;

                            try
                            {
                                GALVONIADeviceType myDeviceType = (GALVONIADeviceType)type;
                                
                                // Reporting HERMES as SOL makes the factory's switch throw for
                                // this type.
                                if (myDeviceType == GALVONIADeviceType.HERMES)
                                {
                                    myDeviceType = GALVONIADeviceType.SOL;
                                }
                                return myDeviceType;
                            }
                            catch (Exception ex)
                            {
                                _logger.Fatal("Unknown Device detected. Type=" + type + " and SNR=" + type0.SerialNumber 
                                                    + " pwOnData=" + type0 + " ex=" + ex.ToString());
                                return GALVONIADeviceType.UNDEFINED;
                            }
                        }
                    }

                    // A power-on telegram whose payload is 5 to 10 bytes long skips the block
                    // above and is taken as OMT.
                    if (type0.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
                    {
                        return GALVONIADeviceType.OMT;
                    }
                    else if ((type0.Instruction == Type0_Instruction.HOST_LOGIN_INSTR)
                        || (type0.Instruction == Type0_Instruction.XMT_ROUTER_INSTR))
                    {
                        // Login and router telegrams are typed only by their serial number, so the
                        // table lookup decides and may give UNDEFINED.
                        return GetNetworkDeviceType(type0.SerialNumber);
                    }
                    else if (type0.Instruction == Type0_Instruction.RF_PRINTER_STATUS_INSTR)
                    {
                        return GALVONIADeviceType.OM_RF_PRINTER;
                    }
                }
            }
            catch (Exception ex)
            {
                _logger.Warn("Failed to detect device type for " + powerOnTele + "; ex=" + ex.ToString());
            }

            // Also reached for telegrams that are not type 0, for null input and for instructions
            // without a branch.
            return GALVONIADeviceType.UNDEFINED;
        }


        /// <summary>
        /// gets the network device type for the serial number.
        /// </summary>
        /// <param name="serialNumber">serial number of a possible network device</param>
        /// <returns>GALVONIADeviceType.UNDEFINED for unknown network device type</returns>
        internal static GALVONIADeviceType GetNetworkDeviceType(int serialNumber)
        {
            // Starts at UNDEFINED, so any network type without a case below maps to UNDEFINED.
            GALVONIADeviceType res = GALVONIADeviceType.UNDEFINED;
            switch (NetworkDevices.GetNetworkDeviceType(serialNumber))
            {
                case (GALVONIANetworkDeviceType.OMB):
                    res = GALVONIADeviceType.OMB;
                    break;
                case (GALVONIANetworkDeviceType.OMB_SLAVE):
                    res = GALVONIADeviceType.OMB_SLAVE;
                    break;
                case (GALVONIANetworkDeviceType.OMT):
                    res = GALVONIADeviceType.OMT;
                    break;
                case (GALVONIANetworkDeviceType.OMT_BASE):
                    res = GALVONIADeviceType.OMT_BASE;
                    break;
                case (GALVONIANetworkDeviceType.ROUTER):
                    res = GALVONIADeviceType.ROUTER;
                    break;
                case (GALVONIANetworkDeviceType.ROUTER_LIGHT):
                    res = GALVONIADeviceType.ROUTER_LIGHT;
                    break;
                case (GALVONIANetworkDeviceType.ROUTER_OMT):
                    res = GALVONIADeviceType.ROUTER_OMT;
                    break;
            }
            return res;
        }

        #endregion

        #region Device Type Functions

        /// <summary>
        /// Determines whether a device of a certain serial number
        /// is an OM network device.
        /// </summary>
        /// <param name="serialNumber">the serial number of the device.</param>
        /// <returns>true when the serial number is in range of a 
        /// network device range list, false otherwiese.</returns>
        internal static bool IsOMNetworkDevice(int serialNumber)
        {
            // A serial number that maps to OMT gives false here, because the overload below does
            // not list OMT.
            return IsOMNetworkDevice(GetNetworkDeviceType(serialNumber));
        }

        /// <summary>
        /// Determines whether a device is a network device by its
        /// device type. 
        /// </summary>
        /// <param name="devType">the OM device type</param>
        /// <returns>true when the device type is a OM network 
        /// device, false otherwiese.</returns>
        internal static bool IsOMNetworkDevice(GALVONIADeviceType devType)
        {
            // Exactly six types count as network devices; OMT and all other types fall to the
            // default.
            switch (devType)
            {
                case GALVONIADeviceType.OMB:
                case GALVONIADeviceType.OMB_SLAVE:
                case GALVONIADeviceType.OMT_BASE:
                case GALVONIADeviceType.ROUTER:
                case GALVONIADeviceType.ROUTER_LIGHT:
                case GALVONIADeviceType.ROUTER_OMT:
                    return true;
                default:
                    return false;
            }
        }

        #endregion
    }
}
