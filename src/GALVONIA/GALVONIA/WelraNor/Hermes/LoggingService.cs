/*
 * Receives log text from the device's logging service in chunks, reassembles it in a buffer, and
 * raises one event with the UTF-8 decoded text when the last chunk arrives. The constructor
 * subscribes to the base's ReceivedCommandBlock and Dispose unsubscribes. Only blocks whose ID
 * matches ServiceID are handled.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Hermes.Packages;
using GALVONIA.WelraNor.ProtocolLayer;

namespace GALVONIA.WelraNor.Hermes {

   namespace Logging {

      internal class LogDataFromHermesLoggingReceivedEventArgs : EventArgs {
         private string _data;

         public string Data {
            get { return _data.ToString(); }
         }

         public LogDataFromHermesLoggingReceivedEventArgs(string data) {
            _data = data;
         }
      }

      internal partial class LoggingService : ServiceBase, ILogging {
         /// <summary>
         /// Holds the raw bytes of the message being assembled. It persists across blocks and is
         /// cleared only by a chunk flagged FIRST.
         /// </summary>
         private List<byte> _buffer = new List<byte>();

         public LoggingService(IHermesDevice target)
            : base(target, HermesService.LOGGING) {
            ReceivedCommandBlock += new EventHandler<ReceivedCommandBlockEventArgs>(LoggingService_ReceivedCommandBlock);
         }

         private void LoggingService_ReceivedCommandBlock(object sender, ReceivedCommandBlockEventArgs e) {
            switch (e.Block.ID) {
               case ServiceID: 
                  HandleServiceCommand(e.Block);
                  break;
            }
         }

         /// <summary>
         /// Flag bits in byte 1 of a TEXT_OUT command. A message that fits in one chunk carries
         /// both flags, 0x03.
         /// </summary>
         private enum TextPackage : byte {
            FIRST = 0x01,
            LAST = 0x02
         }

         private void HandleServiceCommand(ICommandBlock data) {
            var dataView = data.CommandData;
            byte serviceCmd = dataView[0];
            switch (serviceCmd) {
               case LoggingServiceCommand.TEXT_OUT:
                  // With no subscriber the chunk is dropped without touching the buffer, so text
                  // is only assembled while someone listens.
                  if(LogDataFromHermesLoggingReceived != null) {
                     byte packageInfo = dataView[1];
                     if ((packageInfo & (byte) TextPackage.FIRST) > 0) 
                        _buffer.Clear();
                     // Byte 2 gives the payload length and the payload starts at byte 3. For
                     // example, flags 0x03 with length 5 and five bytes are decoded and raised at
                     // once.
                     _buffer.AddRange(dataView.GetSubView(3, dataView[2]));
                     if ((packageInfo & (byte) TextPackage.LAST) > 0) {
                        UTF8Encoding enc = new UTF8Encoding();
                        LogDataFromHermesLoggingReceived(this, new LogDataFromHermesLoggingReceivedEventArgs(enc.GetString(_buffer.ToArray(), 0, _buffer.Count)));
                     }
                  }
                  break;
            }
         }

         #region ILogging Members

         public event EventHandler<LogDataFromHermesLoggingReceivedEventArgs> LogDataFromHermesLoggingReceived;

         #endregion

         public override void Dispose() {
            base.Dispose();
            // Unsubscribing with a new delegate instance works because delegates for the same
            // method and target compare equal.
            ReceivedCommandBlock -= new EventHandler<ReceivedCommandBlockEventArgs>(LoggingService_ReceivedCommandBlock);
         }
      }
   }

}
