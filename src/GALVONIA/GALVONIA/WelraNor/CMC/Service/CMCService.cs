/*
 * Serves a REST interface that reports, as XML, the devices currently held in
 * HermesCommProxy.Devices and OMCommProxy.Devices, and accepts commands for Hermes devices. One
 * shared instance is reference counted, and it stops when the last reference is released. GET
 * handlers build an XmlDocument element by element and return it through the base class's
 * XmlToString. POST /devices/{snr} reads a command from a plain XML or multipart body, checks the
 * serial number against both device tables, then runs touch calibration or starts a firmware
 * update; the update's progress is polled later through its own GET route. Errors leave each
 * handler as a RESTException carrying an HTTP status code.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Threading;
using GALVONIA.WelraNor.CMC.HTTPd.Assembly;
using System.IO;
using GALVONIA.WelraNor.CMC.HTTPd;
using System.Xml;
using GALVONIA.WelraNor.CMC.REST;
using System.Runtime.Remoting.Messaging;
using GALVONIA.WelraNor.CMC.HTTPd.Connection;
using System.Net.Sockets;
using GALVONIA.WelraNor.CMC.Service.Proxy;
using GALVONIA.WelraNor.CMC.REST.Attributes;
using System.Net;
using GALVONIA.WelraNor.CMC.MIME;
using GALVONIA.WelraNor.Utils.Hermes;
using System.Collections;
using GALVONIA.WelraNor.Devices.Classic.Commands;
using SolDevice = GALVONIA.WelraNor.Devices.Hermes.SolDevice;
using GALVONIA.WelraNor.Devices;

namespace GALVONIA.WelraNor.CMC.Service
{
    internal sealed class CMCService : RESTService
    {
        /// <summary>
        /// The one shared instance, created when the type is initialized; callers track their use
        /// of it through AddRef and Release.
        /// </summary>
        private static readonly CMCService _instance = new CMCService();
        private int _references;

        public static CMCService Instance { get { return _instance; } }

        /// <summary>
        /// Increments atomically and returns the new count, so concurrent callers each see a
        /// distinct value.
        /// </summary>
        public int AddRef()
        {
            return Interlocked.Increment(ref _references);
        }

        public int Release()
        {
            // Only the step down to exactly 0 calls Stop, so an extra Release that takes the count
            // below 0 does not call Stop again.
            int val = Interlocked.Decrement(ref _references);

            if (val == 0)
                Stop();

            return val;
        }

        [Handler("^/version$")]
        public string GetVersion()
        {
            // Builds <version><driver-version>…</driver-version></version> by hand around a fixed
            // driver version string.
            XmlDocument xmlDoc = new XmlDocument();

            XmlElement vRoot = xmlDoc.CreateElement("version");
            xmlDoc.AppendChild(vRoot);

            XmlElement vDriver = xmlDoc.CreateElement("driver-version");
            vDriver.InnerText = "2.25.9.0";
            vRoot.AppendChild(vDriver);

            return XmlToString(xmlDoc);
        }
        
        [Handler("^/devices$")]
        public string GetDeviceData()
        {
            // Emits every Hermes device as hermes-device, then every classic device as
            // classic-device, all under one devices root, reading both dictionaries as they stand
            // at call time.
            XmlDocument xmlDoc = new XmlDocument();
            XmlElement devicesRoot = xmlDoc.CreateElement("devices");
            xmlDoc.AppendChild(devicesRoot);
            
            foreach (HermesCommProxy.HermesDeviceInfo hermesDevice in HermesCommProxy.Devices.Values)
            {
                XmlElement devElem = xmlDoc.CreateElement("hermes-device");
                // snr is written as decimal text; model is always SOL here, and model-name below
                // tells the variants apart.
                devElem.SetAttribute("snr", "" + hermesDevice.snr);
                devElem.SetAttribute("model", "SOL");

                // [11TUD-7122]: Different device types require different device names. [NOTE: redundant information available in the new CMC REST API]
                if ((hermesDevice.powerOnData.HardwareOptions & SolDevice.HardwareOptions.BluetoothAvailable) != 0)
                {
                    // Inside the Bluetooth branch MSR takes precedence over NFC: a device
                    // reporting Bluetooth, MSR and NFC is named Sol+ MSR. Without the Bluetooth
                    // bit the name is Sol whatever MSR or NFC report.
                    if ((hermesDevice.powerOnData.HardwareOptions & SolDevice.HardwareOptions.MSRAvailable) != 0)
                    {
                        devElem.SetAttribute("model-name", "Sol+ MSR");
                    }
                    else if ((hermesDevice.powerOnData.HardwareOptions & SolDevice.HardwareOptions.NFCAvailable) != 0)
                    {
                        devElem.SetAttribute("model-name", "Sol+ NFC");
                    }
                    else
                    {
                        devElem.SetAttribute("model-name", "Sol+");
                    }
                }
                else
                {
                    devElem.SetAttribute("model-name", "Sol");
                }

                // The emulation attribute is written only when set, so its absence means false.
                if ((hermesDevice.powerOnData.Reserved0Options & SolDevice.Reserved0.Emulation) != 0)
                    devElem.SetAttribute("emulation", XmlConvert.ToString(true));

                XmlElement lastTelegramTime = xmlDoc.CreateElement("last-telegram-time");
                // Format s is the sortable pattern yyyy-MM-ddTHH:mm:ss, with no time zone suffix.
                lastTelegramTime.InnerText = hermesDevice.lastTelegramTime.ToString("s");
                devElem.AppendChild(lastTelegramTime);

                // poweroff-time appears only once a power-off time has been recorded; the
                // lastTelegramTime variable is reused for this element.
                if (hermesDevice.lastPowerOffTime.HasValue)
                {
                    lastTelegramTime = xmlDoc.CreateElement("poweroff-time");

                    lastTelegramTime.InnerText = hermesDevice.lastPowerOffTime.Value.ToString("s");
                    devElem.AppendChild(lastTelegramTime);
                }
                
                // Capabilities, connection, checksums, version and session id follow the
                // timestamps inside the same device element.
                FillSolPowerOnData(hermesDevice.powerOnData, devElem, xmlDoc);

                devicesRoot.AppendChild(devElem);
            }
            
            foreach (OMCommProxy.ClassicDeviceInfo classicDevice in OMCommProxy.Devices.Values)
            {
                XmlElement devElem = xmlDoc.CreateElement("classic-device");
                devElem.SetAttribute("snr", "" + classicDevice.snr);
                // model carries the raw enum name, while model-name maps it to a display name;
                // types without a case below use the enum name for both.
                devElem.SetAttribute("model", classicDevice.powerOnData.DeviceType.ToString());

                string devModelName;

                switch (classicDevice.powerOnData.DeviceType)
                {
                    case GALVONIADeviceType.DON:
                        devModelName = "Don";
                        break;
                    case GALVONIADeviceType.LEO:
                        devModelName = "Leo";
                        break;
                    case GALVONIADeviceType.LEO_2:
                        // For LEO_2 and MAX the Bluetooth option picks the name: a MAX with
                        // Bluetooth is Max/Max2plus, one without is Max2.
                        devModelName = (classicDevice.powerOnData.DeviceOptions.BluetoothAvailable) ? "Leo2plus"
                                                                                                    : "Leo2";
                        break;
                    case GALVONIADeviceType.MAX:
                        devModelName = (classicDevice.powerOnData.DeviceOptions.BluetoothAvailable) ? "Max/Max2plus"
                                                                                                    : "Max2";
                        break;
                    default:
                        devModelName = classicDevice.powerOnData.DeviceType.ToString();
                        break;
                };
                        
                devElem.SetAttribute("model-name", devModelName);

                if (classicDevice.powerOnData.IsEmulation)
                    devElem.SetAttribute("emulation", XmlConvert.ToString(true));

                XmlElement lastTelegramTime = xmlDoc.CreateElement("last-telegram-time");
                // Classic devices get only the last telegram time, no poweroff-time element.
                lastTelegramTime.InnerText = classicDevice.lastTelegramTime.ToString("s");
                devElem.AppendChild(lastTelegramTime);

                FillClassicPowerOnData(classicDevice.powerOnData, devElem, xmlDoc);

                devicesRoot.AppendChild(devElem);
            }
            return XmlToString(xmlDoc);
        }

        [Handler("^/devices/(.+)$", Handler.MethodType.POST)]
        public RESTResponse PostDeviceCommand(HttpRequest req, string deviceID)
        {
            XmlDocument xmlDoc = new XmlDocument();
            // With XmlResolver set to null, XmlDocument does not resolve external resources
            // referenced by the request body.
            xmlDoc.XmlResolver = null;
            // Stays null for text/xml bodies; for multipart bodies it holds all parsed parts and
            // is handed to the firmware updater.
            MimeMultipart mimeMP = null;
            
            string contentType = req.Headers["content-type"];

            // Media types are matched by prefix, so parameters such as charset or boundary may
            // follow in the header.
            if (contentType.StartsWith("text/xml"))
            {
                xmlDoc.LoadXml(req.BodyAsString);
            }
            else if (contentType.StartsWith("multipart/"))
            {
                mimeMP = new MimeMultipart();
                string boundary = null;

                // The boundary comes from the Content-Type header; without it the body cannot be
                // split into parts, so the request gets 400.
                boundary = MimeMultipart.ParseBoundaryFromHeaderLine(contentType);

                if (boundary == null)
                    throw new RESTException(HttpStatusCode.BadRequest, "No MIME boundary specified");

                mimeMP.Parse(boundary, req.Body);

                // Only the part typed text/xml is read as the command; the other parts stay in
                // mimeMP.
                MimePart? xmlMP = mimeMP.FindPartWithContentType("text/xml");

                if (xmlMP == null)
                    throw new RESTException(HttpStatusCode.BadRequest, "XML body not found within MIME parts");

                ArraySegment<Byte> xmlData = xmlMP.Value.data;

                // The part is a slice of a larger buffer, so Offset and Count bound the decode;
                // the XML is read as UTF-8.
                xmlDoc.LoadXml(System.Text.Encoding.UTF8.GetString(xmlData.Array, xmlData.Offset, xmlData.Count));
            }
            else
            {
                throw new RESTException(HttpStatusCode.BadRequest, "Unsupported Content-Type: " + contentType);
            }

            // The body is parsed before the serial number and the device tables are checked, so a
            // malformed body fails before an unknown device is reported.
            int deviceSerial = ParseSerialNo(deviceID);

            if (OMCommProxy.Devices.ContainsKey(deviceSerial))
            {
                // Yes valid, but not supported. Don't say: not found!
                throw new RESTException(HttpStatusCode.MethodNotAllowed, "Commands are not supported for classic-line devices");
            }

            // Only serials known to HermesCommProxy accept commands; a serial found in neither
            // table gets 404.
            if (!HermesCommProxy.Devices.ContainsKey(deviceSerial))
            {
                throw new RESTException(HttpStatusCode.NotFound, "No device with SNR " + deviceSerial + " found");
            }

            // The command name is the type attribute of a root element named command, for example
            // <command type="touch-calibrate"/>; names are compared case-sensitively.
            XmlNode cmdSelector = xmlDoc.SelectSingleNode("/command/@type");
            string command;

            if (cmdSelector == null)
                throw new RESTException(HttpStatusCode.BadRequest, "/command/@type not found");

            command = cmdSelector.Value;

            if (command == "touch-calibrate")
            {
                return RunTouchCalibrate(req, deviceSerial);
            }
            else if (command == "firmware-update")
            {
                // The updater receives the request, the parsed document and the MIME parts, and
                // its result becomes this handler's response; progress is later read through
                // GetFirmwareUpdateStatus.
                CMCServiceFirmwareUpdate fwUpdater = new CMCServiceFirmwareUpdate(req, deviceSerial, xmlDoc, mimeMP);

                return fwUpdater.RunUpdate();
            }
            
            throw new RESTException(HttpStatusCode.NotFound, "Requested command is unknown");
        }

        [Handler("^/devices/(.+)/firmware-update$")]
        public RESTResponse GetFirmwareUpdateStatus(HttpRequest req, string deviceID)
        {
            CMCServiceFirmwareUpdateStatus? status;

            // The status is looked up by serial number alone, with no check against the device
            // tables; a serial with no recorded update gets 404.
            status = CMCServiceFirmwareUpdate.GetStatusForSNR(ParseSerialNo(deviceID));

            if (!status.HasValue)
                throw new RESTException(HttpStatusCode.NotFound, "The given serial number isn't known to have been updated");

            // InProgress and WaitingForPowerOn give 202 Accepted and Success gives 204 No Content.
            // Failure gives 400 and Exception gives 503, both carrying the stored description as
            // the message.
            switch (status.Value.status)
            {
                case CMCServiceFirmwareUpdateStatus.Status.InProgress:
                case CMCServiceFirmwareUpdateStatus.Status.WaitingForPowerOn:
                    return new RESTResponse(HttpStatusCode.Accepted);

                case CMCServiceFirmwareUpdateStatus.Status.Exception:
                    throw new RESTException(HttpStatusCode.ServiceUnavailable, status.Value.description);

                case CMCServiceFirmwareUpdateStatus.Status.Failure:
                    throw new RESTException(HttpStatusCode.BadRequest, status.Value.description);

                case CMCServiceFirmwareUpdateStatus.Status.Success:
                    return new RESTResponse(HttpStatusCode.NoContent);
            }

            return null;
        }

        private static int ParseSerialNo(string s)
        {
            // Any parse failure becomes 400: both 12a (bad format) and 2147483648 (overflow)
            // produce Invalid serial no. followed by the raw text. Int32.Parse accepts a leading
            // sign and surrounding whitespace.
            try
            {
                return Int32.Parse(s);
            }
            catch(Exception)
            {
                throw new RESTException(HttpStatusCode.BadRequest, "Invalid serial no.: " + s);
            }
            
        }

        private RESTResponse RunTouchCalibrate(HttpRequest req, int snr)
        {
            RawCommandBlock cbCalibStart;
            IList<Byte> calibStartData = new Byte[]{ 0x1, // TP_CALIB
                                                    0x11, // IDENT
                                                    0x2 // CONFIRM LEVEL
                                                   };

            // Sends one raw command block built from the three bytes above; the 204 reply carries
            // no result from the device.
            cbCalibStart = new RawCommandBlock(15, 2, false, calibStartData);

            HermesCommProxy.InjectCommandBlocksForDevice(snr, new[] { cbCalibStart });

            return new RESTResponse(HttpStatusCode.NoContent);
        }

        /// <summary>
        /// Adds an element named elemName to dev, holding checksum and file-count as decimal text.
        /// </summary>
        private static void AppendFileInfo(XmlDocument doc, XmlElement dev, string elemName, PowerOnInstruction.FileInfo fi)
        {
            XmlElement listInfo = doc.CreateElement(elemName);

            AppendXmlElemWithText(doc, listInfo, "checksum", "" + fi.checksum);
            AppendXmlElemWithText(doc, listInfo, "file-count", "" + fi.count);

            dev.AppendChild(listInfo);
        }

        /// <summary>
        /// Appends an empty element whose only content is a name attribute; used for each
        /// capability entry.
        /// </summary>
        private static void AppendXmlElemWithNameAttr(XmlDocument doc, XmlElement dev, string elemName, string attrNameVal)
        {
            XmlElement weighing = doc.CreateElement(elemName);
            weighing.SetAttribute("name", attrNameVal);
            dev.AppendChild(weighing);
        }

        /// <summary>
        /// Writes classic power-on fields in a fixed order; sections whose source fields Parse left
        /// null or zero for short telegrams are left out.
        /// </summary>
        private static void FillClassicPowerOnData(PowerOnInstruction powerOnData, XmlElement dev, XmlDocument doc)
        {
            AppendXmlElemWithText(doc, dev, "version", powerOnData.Version.ToString());

            #region list-info
            if (powerOnData.StaticSelectionFiles != null)
                AppendFileInfo(doc, dev, "list-info", powerOnData.StaticSelectionFiles);
            #endregion

            #region macro-info
            if (powerOnData.StaticMacroFiles != null)
                AppendFileInfo(doc, dev, "macro-info", powerOnData.StaticMacroFiles);
            #endregion

            #region other-info
            if (powerOnData.OtherFiles != null)
                AppendFileInfo(doc, dev, "other-info", powerOnData.OtherFiles);
            #endregion
            
            // A DiskSize of 0 means the telegram had no disk fields, so disk-info is skipped; free
            // space is reported only together with capacity.
            if(powerOnData.DiskSize > 0)
            {
                XmlElement diskInfo = doc.CreateElement("disk-info");

                AppendXmlElemWithText(doc, diskInfo, "capacity", "" + powerOnData.DiskSize);
                AppendXmlElemWithText(doc, diskInfo, "free", "" + powerOnData.DiskFree);

                dev.AppendChild(diskInfo);
            }

            // Parse sets both counters in the same step, so a non-null HardwareOptionChangeCount
            // means BluetoothLinkListChangeCount has a value too.
            if (powerOnData.HardwareOptionChangeCount != null)
            {
                XmlElement countersElem = doc.CreateElement("counters");
                XmlElement onedeviceCounterElem = doc.CreateElement("counter");
                
                onedeviceCounterElem.SetAttribute("name", "removeables");
                onedeviceCounterElem.InnerText = "" + powerOnData.HardwareOptionChangeCount.Value;
                countersElem.AppendChild(onedeviceCounterElem);
                
                onedeviceCounterElem = doc.CreateElement("counter");
                
                onedeviceCounterElem.SetAttribute("name", "btlink");
                onedeviceCounterElem.InnerText = "" + powerOnData.BluetoothLinkListChangeCount.Value;
                countersElem.AppendChild(onedeviceCounterElem);

                dev.AppendChild(countersElem);
            }

            // classic-capabilities is always appended, and stays empty when no option flag is set.
            XmlElement classicCapabilitiesElem = doc.CreateElement("classic-capabilities");

            if (powerOnData.DeviceOptions.BarcodeScannerAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "Barcode");

            if (powerOnData.DeviceOptions.BluetoothAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "Bluetooth");

            if (powerOnData.DeviceOptions.ISOTransponderAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "ISO_TP");

            if (powerOnData.DeviceOptions.LegicTransponderAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "Legic_TP");

            if (powerOnData.DeviceOptions.MagneticCardReaderAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "MSR");

            if (powerOnData.DeviceOptions.OrderCardAvailable)
                AppendXmlElemWithNameAttr(doc, classicCapabilitiesElem, "classic-capability", "Ordercard");

            dev.AppendChild(classicCapabilitiesElem);
        }

        private static void AppendXmlElemWithText(XmlDocument doc, XmlElement where, string name, string value)
        {
            XmlElement elem = doc.CreateElement(name);

            elem.InnerText = value;
            where.AppendChild(elem);
        }

        private static void FillSolPowerOnData(GALVONIA.WelraNor.Hermes.Commands.DeviceEVENTSolPowerOn powerOnData, XmlElement dev, XmlDocument doc)
        {
            // Unlike classic devices, whose sections depend on telegram length, every Hermes
            // device gets capabilities, connection and the four text elements.
            XmlElement solCapabilitiesElem = doc.CreateElement("hermes-capabilities");
            
            if ((powerOnData.HardwareOptions & SolDevice.HardwareOptions.BluetoothAvailable) != 0)
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "Bluetooth");

            // Exactly one of SolO and SolT is listed: SolO when the SolT bit is clear.
            if ((powerOnData.HardwareOptions & SolDevice.HardwareOptions.SolT) == 0)
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "SolO");
            else
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "SolT");

            if ((powerOnData.HardwareOptions & SolDevice.HardwareOptions.OrdercardAvailable) != 0)
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "Ordercard");

            if ((powerOnData.HardwareOptions & SolDevice.HardwareOptions.MSRAvailable) != 0)
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "MSR");

            if ((powerOnData.HardwareOptions & SolDevice.HardwareOptions.NFCAvailable) != 0)
                AppendXmlElemWithNameAttr(doc, solCapabilitiesElem, "hermes-capability", "NFC");

            dev.AppendChild(solCapabilitiesElem);

            XmlElement connectionTypeElem = doc.CreateElement("connection");
            
            // Any connection type other than IP is reported as radio.
            if(powerOnData.ConnectionType == HermesManager.ConnectionType.IP)
                connectionTypeElem.SetAttribute("type", "ethernet");
            else
                connectionTypeElem.SetAttribute("type", "radio");

            dev.AppendChild(connectionTypeElem);

            AppendXmlElemWithText(doc, dev, "resource-checksum", "" + powerOnData.ResourceChecksum);
            AppendXmlElemWithText(doc, dev, "data-checksum", "" + powerOnData.DataChecksum);
            AppendXmlElemWithText(doc, dev, "version", "" + powerOnData.Version.ToString());
            AppendXmlElemWithText(doc, dev, "session-id", "" + powerOnData.SessionID);
        }
    }
}
