/*
 * Bridges one device's maintenance service in both directions. Outgoing methods build a command
 * byte list and send it as a block under the MAINTENANCE service, addressed to one of four
 * subsystem IDs: service, IO controller, setup or messaging. Incoming blocks reach
 * MaintenanceService_ReceivedCommandBlock through the base's ReceivedCommandBlock event and are
 * dispatched on block ID, then on the first data byte, and decoded into typed event arguments.
 * Each event is raised only when it has a subscriber, and unknown command bytes are ignored.
 * Requests such as GetUid or MeasureBrightness return at once, and any answer arrives later as an
 * event.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes;
using GALVONIA.Utils;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes {
   namespace Maintenance {

      internal class MaintenanceService : ServiceBase, IMaintenance {
         private void MaintenanceService_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e) {
            if (e.Block.ID == IocSubsystemID) {
               // Byte 0 of the raw data is the subsystem command, and arguments follow from byte
               // 1.
               byte[] data = e.Block.Commands.RawData;
               switch (data[0]) {
                  case IocServiceCommand.GET_BRIGHTNESS:
                     if (MeasuredBrightness != null) {
                        // The measured value is read as a ushort starting at byte 1.
                        ushort value = CommandBlock.GetUShort(data, 1);
                        MeasuredBrightness(this, new MeasuredBrightnessEventArgs(value));
                     }
                     break;
                  case 232:
                     if (ReceivedBrightness != null) {
                        // The reply holds a uint status at byte 1 followed by a double at byte 5,
                        // so the status takes four bytes.
                        GetBrightnessStatus status = (GetBrightnessStatus) CommandBlock.GetUInt(data, 1);
                        double brightness = CommandBlock.GetDouble(data, 5);
                        ReceivedBrightness(this, new BrightnessEventArgs(status, brightness));
                     }
                     break;
                  case IocServiceCommand.GET_UID:
                     if (UidReceived != null) {
                        List<byte> uid = new List<byte>();
                        // Byte 1 is the UID length and the UID bytes follow from byte 2. A length
                        // of 12 copies bytes 2 to 13, the size SetUid requires.
                        byte len = e.Block.Commands.RawData[1];
                        for (int i = 2; i < len + 2; i++) {
                           uid.Add(e.Block.Commands.RawData[i]);
                        }
                        UidReceived(this, new UidReceivedEventArgs(uid));
                     }
                     break;
               }
            } else if (e.Block.ID == SetupSubsystemID) {
               byte[] data = e.Block.Commands.RawData;
               switch (data[0]) {
                  case SetupServiceCommand.EXITED:
                     if (SetupExited != null) {
                        // Byte 1 is the exit mode. Byte 2 is a flag that counts as true only when
                        // it equals 1.
                        SetupExitedEventArgs args = new SetupExitedEventArgs((SetupExitMode) data[1], data[2] == 1);
                        SetupExited(this, args);
                     }
                     break;
               }
            } else if (e.Block.ID == MessagingSubsystemID) {
               byte[] data = e.Block.Commands.RawData;
               byte offset = 1;
               switch (data[0]) {
                  case MessagingServiceCommand.MESSAGE:
                     if (MessageReceived != null) {
                        int count;
                        // Only the text at offset 1 is used; the count of consumed bytes is
                        // discarded.
                        string message = CommandBlock.GetText(data, offset, out count);
                        MessageReceived(this, new ReceivedMessageEventArgs(message));
                     }
                     break;
                  case MessagingServiceCommand.MESSAGE_WITH_CALLBACK:
                     if (MessageConfirmedByDevice != null) {
                        // A ushort at offset 1 identifies the confirmed message, matching the id
                        // given to the SendMessage overload that takes one.
                        ushort messageId = CommandBlock.GetUShort(data, offset);
                        MessageConfirmedByDevice(this, new MessageConfirmedByDeviceEventArgs(messageId));
                     }
                     break;
               }
            }
         }
         /// <summary>
         /// Registers the dispatcher for incoming blocks of this service.
         /// </summary>
         internal MaintenanceService(IHermesDevice target) : base(target, HermesService.MAINTENANCE) {
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(MaintenanceService_ReceivedCommandBlock);
         }

         /// <summary>
         /// These subsystem IDs serve both as the target ID of outgoing blocks and as the block ID
         /// matched on incoming ones.
         /// </summary>
         public const int ServiceSubsystemID = 0;
         public const int IocSubsystemID = 1;
         public const int SetupSubsystemID = 2;
         public const int MessagingSubsystemID = 3;
         public const int MAX_MESSAGE_SEND_SIZE = 0xE5;

         /// <summary>
         /// Every outgoing command passes through here. It is wrapped by
         /// ProtocolFactory.CreateCommand and added to Device.Commands for the MAINTENANCE service
         /// with the given subsystem as target.
         /// </summary>
         private void SendCommand(List<byte> data, int targetId) {
            Device.Commands.AddCMDBlock((int)HermesService.MAINTENANCE, targetId, false, ProtocolFactory.CreateCommand(data));
         }
         #region IMaintService Members
         public void StartUpdateDownload() {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.BEGIN_UPDATE_DOWNLOAD
            };
            SendCommand(cmd, ServiceSubsystemID);
         }

         public void UpdateDownloadFinished(string path) {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.UPDATE_DOWNLOAD_FINISHED
            };
            // The path follows the command byte in the encoding produced by CommandBlock.AddPath.
            CommandBlock.AddPath(cmd, path);
            SendCommand(cmd, ServiceSubsystemID);
         }

         public void AbortUpdateDownload(byte reason) {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.ABORT_UPDATE_DOWNLOAD,
               reason
            };
            SendCommand(cmd, ServiceSubsystemID);
         }

         public void UpdateDownloadProgress(byte percent) {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.UPDATE_DOWNLOAD_PROGRESS,
               percent
            };
            SendCommand(cmd, ServiceSubsystemID);
         }

         public void RestartSol() {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.RESTART_SOL
            };
            SendCommand(cmd, ServiceSubsystemID);
         }

         public void EraseUserData() {
            List<byte> cmd = new List<byte> {
               MaintenanceServiceCommand.ERASE_USER_DATA
            };
            SendCommand(cmd, ServiceSubsystemID);
         }
         #endregion

         #region IOmpIoCtrlController Members
         public event EventHandler<UidReceivedEventArgs> UidReceived;

         public void SetUid(IList<byte> uid) {
            // Any other length throws before anything is sent. A valid command carries a length
            // byte of 12 followed by the twelve UID bytes.
            if (uid.Count != 12) {
               throw new Exception("SetUid: Uid must be 12 bytes long");
            }
            List<byte> cmd = new List<byte> {
               IocServiceCommand.SET_UID,
               (byte) uid.Count
            };
            cmd.AddRange(uid);
            SendCommand(cmd, IocSubsystemID);
         }

         public void GetUid() {
            List<byte> cmd = new List<byte> {
               IocServiceCommand.GET_UID
            };
            SendCommand(cmd, IocSubsystemID);
         }

         public void SetDisplayParameters(double[] parameters) {
            uint[] param = new uint[parameters.Length];
            for (int i = 0; i < parameters.Length; i++) {
               // Each double becomes a uint by scaling with 2^23 and adding an offset of 2^31. So
               // 0.0 becomes 2147483648, 1.0 becomes 2155872256 and -1.0 becomes 2139095040.
               param [i] = (uint) ((2.147483648E9) + parameters [i] * 8388608.0);
            }
            // The layout is the command byte, the parameter count as one byte, then each converted
            // parameter appended by CommandBlock.AddUInt32.
            List<byte> cmd = new List<byte> {
               IocServiceCommand.SET_DISPLAY_PARAM,
               (byte) parameters.Length
            };
            for (int i = 0; i < parameters.Length; i++) {
               CommandBlock.AddUInt32(param[i], cmd);
            }

            SendCommand(cmd, IocSubsystemID);
         }

         /// <summary>
         /// The action enum is sent as a single byte after the command byte.
         /// </summary>
         public void HandleEprom(EpromAction action) {
            List<byte> cmd = new List<byte> {
               IocServiceCommand.EPROM,
               (byte) action
            };
            SendCommand(cmd, IocSubsystemID);
         }

         /// <summary>
         /// The reply is decoded in the dispatcher under GET_BRIGHTNESS and raises
         /// MeasuredBrightness.
         /// </summary>
         public void MeasureBrightness() {
            List<byte> cmd = new List<byte> {
               IocServiceCommand.GET_BRIGHTNESS
            };
            SendCommand(cmd, IocSubsystemID);
         }

         public event EventHandler<MeasuredBrightnessEventArgs> MeasuredBrightness;

         public void SetBrightnessCalibration(double E0, double slope) {
            List<byte> cmd = new List<byte> {
               IocServiceCommand.BRIGHTNESS_CALIBRATION
            };
            // E0 is written before slope, both through CommandBlock.AddDouble.
            CommandBlock.AddDouble(E0, cmd);
            CommandBlock.AddDouble(slope, cmd);
            SendCommand(cmd, IocSubsystemID);
         }

         public void GetBrightness() {
            List<byte> cmd = new List<byte> {
               IocServiceCommand.GET_EPROM
            };
            SendCommand(cmd, IocSubsystemID);
         }

         public event EventHandler<BrightnessEventArgs> ReceivedBrightness;

         #endregion IOmpIoCtrlController Members

         #region ISetup Members

         public void ShowSetup(SetupDialog dialog) {
            List<byte> cmd = new List<byte> {
               SetupServiceCommand.ENTER_SETUP
            };
            // The dialog value is cast to ushort and written with CommandBlock.AddShort after the
            // command byte.
            CommandBlock.AddShort((ushort) dialog, cmd);
            SendCommand(cmd, SetupSubsystemID);
         }

         public void HideSetup() {
            List<byte> cmd = new List<byte> {
               SetupServiceCommand.EXIT_SETUP
            };
            SendCommand(cmd, SetupSubsystemID);
         }

         public event EventHandler<SetupExitedEventArgs> SetupExited;

         #endregion

         #region IMessaging Members

         public void EnableMessaging() {
            List<byte> cmd = new List<byte> {
               MessagingServiceCommand.ENABLE
            };
            SendCommand(cmd, MessagingSubsystemID);
         }

         public void SendMessage(string sender, string message) {
            List<byte> cmd = new List<byte> {
               MessagingServiceCommand.MESSAGE
            };
            // The message text is written before the sender, which is the reverse of the parameter
            // order.
            CommandBlock.AddText(cmd, message);
            CommandBlock.AddText(cmd, sender);
            SendCommand(cmd, MessagingSubsystemID);
         }

         public void SendMessage(ushort id, string sender, string message) {
            List<byte> cmd = new List<byte>();
            cmd.Add(MessagingServiceCommand.MESSAGE_WITH_CALLBACK);
            // This overload uses the same layout as the other, with the ushort id between the
            // command byte and the texts. An incoming MESSAGE_WITH_CALLBACK block carrying an id
            // raises MessageConfirmedByDevice.
            CommandBlock.AddShort(id, cmd);
            CommandBlock.AddText(cmd, message);
            CommandBlock.AddText(cmd, sender);
            SendCommand(cmd, MessagingSubsystemID);
         }

         public event EventHandler<ReceivedMessageEventArgs> MessageReceived;
         public event EventHandler<MessageConfirmedByDeviceEventArgs> MessageConfirmedByDevice;
         #endregion

      }
   }

}
