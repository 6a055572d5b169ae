/*
 * Accepts a firmware upload for one device over REST, sends it to the device in the background and
 * keeps the outcome per serial number in a static status table. RunUpdate checks the device and
 * the request while holding the table's lock, records InProgress, starts a thread running
 * UpdateThread and returns 202 with a status link at once. The thread sends the archive and
 * signature through HermesCommProxy in chunks, then sends the update command and swaps route
 * junctions. The first junction aborts the upload if the device reconnects. The second waits for
 * the restart power-on and turns it, or a fetched upgrade log, into Success or Failure.
 * GetStatusForSNR reads the table for polling.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Xml;
using System.Net;
using System.Runtime.Serialization.Json;
using System.Threading;
using System.IO;

using GALVONIA.WelraNor.CMC.MIME;
using GALVONIA.WelraNor.CMC.REST;
using GALVONIA.WelraNor.CMC.Service.Proxy;
using GALVONIA.WelraNor.CMC.HTTPd;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Devices.Hermes;

namespace GALVONIA.WelraNor.CMC.Service
{
    internal class CMCServiceFirmwareUpdate
    {
        /// <summary>
        /// Serial number of the target device; it keys the status table and every injected block
        /// and junction.
        /// </summary>
        private int _snr;
        private HttpRequest _req;
        private XmlDocument _doc;
        private MimeMultipart _mime;

        /// <summary>
        /// RunUpdate fills these before the worker thread starts, so UpdateThread can read them
        /// without locking.
        /// </summary>
        private MimePart _partArchive, _partSignature;

        /// <summary>
        /// Only stores the inputs; a null multipart body is rejected here with 400, so RunUpdate
        /// can rely on it.
        /// </summary>
        public CMCServiceFirmwareUpdate(HttpRequest req, int snr, XmlDocument doc, MimeMultipart mime)
        {
            _req = req;
            _snr = snr;
            _doc = doc;
            _mime = mime;
            if (_mime == null)
            {
                throw new RESTException(HttpStatusCode.BadRequest, "MIME is to be used along with this command");
            }
        }

        public RESTResponse RunUpdate()
        {
            // Emulated devices get 409 before the lock is taken; the check reads a copy of the
            // device table made by the Devices property.
            if ((Service.Proxy.HermesCommProxy.Devices[_snr].powerOnData.Reserved0Options & SolDevice.Reserved0.Emulation) == SolDevice.Reserved0.Emulation)
            {
                throw new RESTException(HttpStatusCode.Conflict, "The device upgrade is not supported");
            }

            // The check and the setting of the status entry happen under one lock, so two requests
            // for the same device cannot both start; the second sees InProgress and gets 409.
            lock (_updatesInProgress)
            {
                if (_updatesInProgress.ContainsKey(_snr))
                {
                    if (_updatesInProgress[_snr].status == CMCServiceFirmwareUpdateStatus.Status.InProgress || _updatesInProgress[_snr].status == CMCServiceFirmwareUpdateStatus.Status.WaitingForPowerOn)
                    {
                        throw new RESTException(HttpStatusCode.Conflict, "There is a FW update request in progress");
                    }
                    else
                    {
                        // A finished entry (Success, Failure or Exception) is dropped so a new
                        // update can start.
                        _updatesInProgress.Remove(_snr);
                    }
                }

                // Only devices whose last power-on reported an IP connection are accepted; others
                // get 403.
                if (Service.Proxy.HermesCommProxy.Devices[_snr].powerOnData.ConnectionType != HermesManager.ConnectionType.IP)
                {
                    throw new RESTException(HttpStatusCode.Forbidden, "The specified device is not connected via ethernet");
                }

                //----------------------------
                Dictionary<string, MimePart> mimeParts;
                mimeParts = _mime.PartsByName;

                // find archive mime part

                _partArchive = FindMIMEPart(mimeParts, "archive");
                // Either lookup can throw 400; because that happens before SetStatus, a bad
                // request leaves no new status entry.
                _partSignature = FindMIMEPart(mimeParts, "signature");

                // SetStatus takes the same lock again, which works because a monitor is reentrant
                // on the thread that holds it.
                SetStatus(CMCServiceFirmwareUpdateStatus.Status.InProgress);
            }

            // all fine, let the update thread run
            System.Threading.Thread thd = new Thread(new ThreadStart(UpdateThread));
            // The thread starts only after the status is InProgress, so a poll right after the 202
            // already sees the update.
            thd.Start();

            // the REST thread can finish now
            RESTResponse resp;
            resp = new RESTResponse(HttpStatusCode.Accepted);
            resp.ContentType = "text/xml";
            resp.Data = "<status><link>http://" + GetHostName() + "/devices/" + _snr + "/firmware-update</link></status>";

            return resp;
        }

        /// <summary>
        /// Uses the request's host header so the link points back at the address the client used;
        /// the fixed fallback applies only when the header is missing.
        /// </summary>
        private string GetHostName()
        {
            if (_req.Headers.ContainsKey("host"))
            {
                return _req.Headers["host"];
            }
            else
            {
                return "127.0.0.1:8080";
            }
        }

        /// <summary>
        /// Replaces the whole entry with a new status value instead of editing the old one, so
        /// readers never see a half-updated status.
        /// </summary>
        private void SetStatus(CMCServiceFirmwareUpdateStatus.Status status, string message = null)
        {
            lock (_updatesInProgress)
            {
                CMCServiceFirmwareUpdateStatus s;
                s = new CMCServiceFirmwareUpdateStatus();
                s.status = status;
                s.description = message;
                _updatesInProgress[_snr] = s;
            }
        }

        private void UpdateThread()
        {
            try
            {
                byte[] data = { 0xff }; // no timeout
                // Device-bound injections call the inner connection directly, so this block and
                // every later one bypass any junction installed for the device.
                HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x0f, 0x00, false, data));

                // send a command to trigger the firmware update
                // and a command after that in order for the device to be able
                // to answer. We can't tell from when the answer comes that the update
                // succeeded or not since write operation are cached. Thats
                // why it's important to finish this thread without an exception.

                // First, install a consumer to supress reconnects
                HermesCommProxy.InstallJunction(_snr, TeleJunctionForReconnects);

                // The reconnect junction is already installed, so a device restart during the
                // upload stops it. Only the archive reports progress to the device. Both files are
                // sent before the update command that names fw.tar.gz.
                SendFile(_partArchive, "fw.tar.gz", true);
                SendFile(_partSignature, "fw.tar.gz.sig", false);

                // Tell the device to do the update
                //    254 = 0xfe - FIRMWARE_UPDATE
                //    9  = length file name length 
                // "fw.tar.gz"
                byte[] logonData = new byte[] { 0xfe, 0x09, 0x66, 0x77, 0x2e, 0x74, 0x61, 0x72, 0x2e, 0x67, 0x7a};
                HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x0f, 0x00, false, logonData));

                // The status moves to WaitingForPowerOn, which RunUpdate still treats as busy. The
                // next install then replaces the reconnect junction, because each serial holds at
                // most one junction.
                SetStatus(CMCServiceFirmwareUpdateStatus.Status.WaitingForPowerOn);

                // Install junction to wait for a restart and capture the update result
                HermesCommProxy.InstallJunction(_snr, TeleJunctionForRestart);
            }
            catch (ThreadInterruptedException)
            {

            }
            catch (Exception ex)
            {
                // Any other failure, such as having no route to the device, removes the installed
                // junction and records the message as an Exception status. The
                // ThreadInterruptedException from an abort is ignored above, because the reconnect
                // junction has already set the status and removed itself.
                HermesCommProxy.UninstallJunction(_snr);
                SetStatus(CMCServiceFirmwareUpdateStatus.Status.Exception, ex.Message);
            }
        }

        private MimePart FindMIMEPart(Dictionary<string, MimePart> mimeParts, string fileType)
        {
            XmlNode archiveNameNode;
            // Example: for fileType "archive" this selects the name attribute of
            // file[@type='archive'] under the firmware-update command; that name must match the
            // name of a MIME part.
            archiveNameNode = _doc.SelectSingleNode("/command[@type='firmware-update']/file[@type='" + fileType + "']/@name");
            if (archiveNameNode == null)
            {
                throw new RESTException(HttpStatusCode.BadRequest, "File @name with @type='"+fileType+"' not found in XML body");
            }
            // The attribute value is the key into PartsByName; a name with no matching part gives
            // 400.
            if (!mimeParts.ContainsKey(archiveNameNode.Value))
            {
                throw new RESTException(HttpStatusCode.BadRequest, "MIME part referenced by file[@type='" + fileType + "'] wasn't found");
            }
            return mimeParts[archiveNameNode.Value];
        }

        /// <summary>
        /// Set by the reconnect junction on the communication thread and checked by SendFile after
        /// each chunk.
        /// </summary>
        private bool _abort = false;

        /// <summary>
        /// Sends a start block that names the target file, then the content in chunks, then an end
        /// block, all on the direct device path.
        /// </summary>
        private void SendFile(MimePart partFile, string name, bool updateProgress)
        {
            byte[] nameArr = Encoding.UTF8.GetBytes(name);
            // Layout is four header bytes, the name, then one trailing type byte. For "fw.tar.gz"
            // (9 bytes) the array is 14 long, with the name at 4..12 and 0x06 at 13. The name
            // length is stored in a single byte.
            byte[] data = new byte[5 + nameArr.Length];
            data[0] = 0x01; // DRV_MESSAGE_TYPE_FILE
            data[1] = 0x07;
            data[2] = 0x00;
            data[3] = (byte)nameArr.Length;
            Buffer.BlockCopy(nameArr, 0, data, 4, nameArr.Length);
            data[data.Length - 1] = 0x06; // DRV_FILE_MESSAGE_TYPE_START_TRANSFER

            HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x01, 0x00, false, data));

            // Send the file in 200 bytes chunks
            int remaining = 0;
            int percent = 0;
            // remaining counts the bytes already sent, not the bytes left. A 450-byte part goes
            // out as chunks of 200, 200 and 50; an empty part sends only the start and end blocks.
            while (remaining < partFile.data.Count)
            {
                int cnt;
                // Chunks never exceed 200 bytes, so the count fits in data[1].
                cnt = Math.Min(200, partFile.data.Count - remaining);
                data = new byte[2 + cnt];
                data[0] = 0x12; // DRV_FILE_MESSAGE_TYPE_PART
                data[1] = (byte)cnt;
                // The part data is a segment of a larger array, so copying starts at its Offset.
                Buffer.BlockCopy(partFile.data.Array, partFile.data.Offset + remaining, data, 2, cnt);
                HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x01, 0x07, false, data));

                remaining += cnt;

                // Percent is the integer share sent so far; for 450 bytes it goes 44, 88, 100. A
                // progress block is sent only when the value rises.
                int p = (int)(((double)remaining / (double)partFile.data.Count) * 100);
                if (updateProgress && p > percent)
                {
                    percent = p;
                    data = new byte[2];
                    data[0] = 0xfc; // TELEGRAM_TYPE_HERMES_DRV_MESSAGE_WAIT
                    data[1] = (byte)percent;
                    HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x0f, 0x00, false, data));
                }
                // The abort check runs after each chunk; the exception unwinds to UpdateThread,
                // which ignores it.
                if (_abort)
                {
                    throw new ThreadInterruptedException("Operation aborted");
                }
            }

            data = new byte[1];
            data[0] = 0x02; // TYPE_FILE_MESSAGE_TYPE_END_TRANSFER
            HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x01, 0x07, false, data));
        }

        /// <summary>
        /// Called for incoming and outgoing batches while the upload runs; it never blocks traffic
        /// because it always returns true.
        /// </summary>
        private bool TeleJunctionForReconnects(int snr, bool outgoing, IEnumerable<RawCommandBlock> commandBlocks)
        {
            bool goterror = false;

            foreach (RawCommandBlock cmd in commandBlocks)
            {
                // Any block marks the batch as non-empty; an empty batch is treated like a
                // reconnect.
                goterror = true;
                // A power-on event during the upload means the device restarted, so the upload is
                // stopped.
                if (cmd.ServiceId == 0 && cmd.Address == 0 && cmd.Data[0] == 0x01) // TELEGRAM_TYPE_HERMES_EVENT_POWER_ON
                {
                    _abort = true;
                }
            }
            if (!goterror)
            {
                _abort = true;
            }

            // Records the failure and removes the junction so later traffic no longer reaches it;
            // SendFile stops at its next check.
            if (_abort)
            {
                SetStatus(CMCServiceFirmwareUpdateStatus.Status.Exception, "The handheld has reconnected");
                HermesCommProxy.UninstallJunction(_snr);
            }

            return true;
        }

        /// <summary>
        /// Holds the power-on that reported an upgrade error until the log response arrives; it is
        /// then re-injected toward the host.
        /// </summary>
        private RawCommandBlock _savedPowerOn;

        /// <summary>
        /// Returning false drops the batch. While waiting, outgoing batches are held back, and
        /// incoming batches with no power-on or log response are not forwarded. The first matching
        /// block decides the result; later blocks in that batch are not examined.
        /// </summary>
        private bool TeleJunctionForRestart(int snr, bool outgoing, IEnumerable<RawCommandBlock> commandBlocks)
        {
            if (outgoing)
            {
                return false;
            }

            foreach (RawCommandBlock cmd in commandBlocks)
            {
                if (cmd.ServiceId == 0 && cmd.Address == 0 && cmd.Data[0] == 0x01) // TELEGRAM_TYPE_HERMES_EVENT_POWER_ON
                {
                    // parse it to be able to re-inject afterwards
                    DeviceEVENTSolPowerOn pwrup = new DeviceEVENTSolPowerOn();
                    // The raw block is kept unchanged; parsing only serves to read the error bit
                    // and the session ID.
                    pwrup.Parse(new CommandBlock(cmd));

                    // save this for later re-injection
                    _savedPowerOn = cmd;

                    // When the bit is set, the power-on is withheld from the host and the upgrade
                    // log is requested instead; the response comes back through this same
                    // junction.
                    if ((pwrup.Reserved0 & (0x100)) != 0) // EDA_0_ERROR_UPGRADE
                    {
                        RequestUpdateFailureReason(pwrup.SessionID);
                        return false; // do not queue it for immediate propagation
                    }

                    // On a clean restart this records Success, removes the junction and lets the
                    // power-on through, so the host sees the device again.
                    SetStatus(CMCServiceFirmwareUpdateStatus.Status.Success);
                    HermesCommProxy.UninstallJunction(_snr);

                    return true; // queue it for immediate propagation
                }
                else if (cmd.ServiceId == 0x01 && cmd.Address == 0x07 && cmd.Data[0] == 0x21) // DRV_MESSAGE_TYPE_FILE, DRV_FILE_MESSAGE_TYPE_GET_UPGRADE_LOG_RESPONSE
                {
                    // The log length comes from byte 2, capped to the bytes actually present after
                    // the three-byte header. Example: 10 data bytes with byte 2 set to 20 give 7;
                    // three bytes or fewer give an empty log.
                    int logsz = cmd.Data.Count > 3 ? Math.Min((int)cmd.Data[2], cmd.Data.Count - 3) : 0;
                    List<byte> ba = new List<byte>(cmd.Data);
                    string log;
                    log = logsz > 0 ? Encoding.UTF8.GetString(ba.ToArray(), 3, logsz).Trim() : string.Empty;

                    SetStatus(CMCServiceFirmwareUpdateStatus.Status.Failure, log);

                    byte[] data = new byte[1];
                    data[0] = 0x02; // TYPE_FILE_MESSAGE_TYPE_END_TRANSFER
                    // Ends the file exchange used for the log request before the device is
                    // released.
                    HermesCommProxy.InjectCommandBlockForDevice(_snr, new RawCommandBlock(0x01, 0x07, false, data));

                    HermesCommProxy.UninstallJunction(_snr);

                    // The junction is removed first, so the re-injected power-on takes the normal
                    // receive path, refreshes the device table and reaches the host.
                    HermesCommProxy.InjectCommandBlockForHost(_snr, _savedPowerOn);
                    return false; // don't queue it, the saved power on has been re-injected instead
                }
            }

            return false;
        }

        private void RequestUpdateFailureReason(int sessionID)
        {
            List<RawCommandBlock> lst = new List<RawCommandBlock>();

            byte[] data;
            // The session ID is written little-endian into bytes 1..4; for 0x12345678 they are 78
            // 56 34 12.
            data = new byte[] { 0x01, (byte)(sessionID & 0xff), (byte)((sessionID >> 8) & 0xff), (byte)((sessionID >> 16) & 0xff), (byte)((sessionID >> 24) & 0xff), 0x00, 0x00, 0x00, 0x00 }; // DRV_COMM_MESSAGE, response message, logon & logoff disabled
            lst.Add(new RawCommandBlock(0x00, 0x00, false, data));

            data = new byte[] { 0x01, 0x07, 0x00, 0x10, 0x3c, 0x3c, 0x67, 0x65, 0x74, 0x75, 0x70, 0x64, 0x61, 0x74, 0x65, 0x6c, 0x6f, 0x67, 0x3e, 0x3e, 0x01 };  // DRV_FILE_MESSAGE_TYPE_GET_UPGRADE_LOG_REQUEST, remote path "<<getupdatelog>>\1"
            lst.Add(new RawCommandBlock(0x01, 0x00, false, data));

            // All three blocks go to the device as one batch, directly and without passing
            // junctions.
            data = new byte[] { 0x11, 0xe5, 0x00 }; // DRV_APPLICATION_RESULT_READY
            lst.Add(new RawCommandBlock(0x01, 0x07, false, data));

            // Queue data for sending from next iteration
            HermesCommProxy.InjectCommandBlocksForDevice(_snr, lst);
        }

        /// <summary>
        /// Returns null when no update was requested for the serial. It also returns null when a
        /// finished entry was removed by a new request that then failed its checks. Otherwise it
        /// returns the latest status value.
        /// </summary>
        public static CMCServiceFirmwareUpdateStatus? GetStatusForSNR(int snr)
        {
            lock (_updatesInProgress)
            {
                if (!_updatesInProgress.ContainsKey(snr))
                {
                    return null;
                }

                return _updatesInProgress[snr];
            }
        }

        /// <summary>
        /// Static, so statuses outlive each service object; it is also the lock for every status
        /// read and write.
        /// </summary>
        private static Dictionary<int, CMCServiceFirmwareUpdateStatus> _updatesInProgress = new Dictionary<int, CMCServiceFirmwareUpdateStatus>();
    }
}
