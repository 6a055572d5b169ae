/*
 * Exchanges Lua data with a device in packets. Outgoing data is split into packets of at most 230
 * payload bytes. Each packet is laid out as a subcommand byte, a flag byte, a length byte and then
 * the payload. Incoming packets are appended to a HermesDataStream that is kept in a field across
 * calls. A FIRST flag starts a new stream, and a LAST flag hands that stream to DataReceived, so
 * packets of one message must arrive in order.
 */
using System;
using System.Collections.Generic;
using GALVONIA.WelraNor.Hermes.Perform;
using GALVONIA.WelraNor.Utils.Hermes;

namespace GALVONIA.WelraNor.Hermes.Perform
{
    internal class HermesLua
    {
        #region [ Event DataReceived + EventArgs ]

        public event EventHandler<DataFromHermesLuaReceivedEventArgs> DataReceived;

        #endregion

        internal HermesLua(IHermesDevice target)
        {
            _device = target;
        }

        private IHermesDevice _device;
        private HermesDataStream _dataStream = new HermesDataStream();

        internal void HandleSubsystemCommand(IList<byte> commandData)
        {
            // Only subcommand 1 is handled; packets with any other first byte are ignored without
            // an error.
            byte subsystemCommandNumber = commandData[0];
            switch (subsystemCommandNumber)
            {
                case 1: // (Receipt) Data received from Hermes
                    {
                        // A single-packet message carries FIRST|LAST = 3. A MIDDLE packet (0) that
                        // arrives without an earlier FIRST is appended to whatever stream is
                        // current.
                        TransparentChannelPackage pClass = (TransparentChannelPackage)commandData[1];
                        if ((pClass & TransparentChannelPackage.FIRST) != 0)
                            _dataStream = new HermesDataStream();
                        // Copies exactly the count given in the length byte, starting at index 3.
                        // commandData must therefore hold at least that count plus 3 bytes.
                        for (int i = 3; i < commandData[2] + 3; i++)
                        {
                            _dataStream.WriteByte(commandData[i]);
                        }

                        // If nobody is subscribed, the finished stream stays in the field until
                        // the next FIRST packet replaces it.
                        if ((pClass & TransparentChannelPackage.LAST) != 0)
                            if (DataReceived != null)
                                DataReceived.Invoke(this, new DataFromHermesLuaReceivedEventArgs(_device, _dataStream));
                    }
                    break;
            }

        }


        #region [ Sending of data ]

        public void SendData(HermesDataStream data)
        {
            int offset = 0;
            int packageSize = 0;
            TransparentChannelPackage pClass = TransparentChannelPackage.FIRST;

            // Example with 500 bytes: packets of 230 (FIRST), 230 (MIDDLE) and 40 (LAST) are sent.
            // Data of 230 bytes or less goes out as one packet flagged FIRST|LAST. Empty data
            // sends no packet at all.
            while (offset < data.Size)
            {
                packageSize = data.Size - offset;
                if (packageSize > 230) // a package must not be bigger then 230 bytes due to casio-c command size limit
                    packageSize = 230;

                byte[] comandData = new byte[packageSize + 3];
                comandData[0] = 01; // Lua - subcommand 
                // The last packet is the one that reaches the end of the data, so LAST is set
                // exactly once.
                if (offset + packageSize >= data.Size)
                    pClass |= TransparentChannelPackage.LAST;
                comandData[1] = (byte)pClass;
                comandData[2] = (byte)packageSize; // data size of command
                for (int i = 0; i < packageSize; i++)
                {
                    // Payload bytes come from successive ReadByte calls on data, so consecutive
                    // packets carry consecutive bytes.
                    comandData[i + 3] = (byte)data.ReadByte();
                }

                _device.Commands.AddCMDBlock(14, 1, false,
                                                            GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(comandData)
                                                            );

                // Every packet after the first starts as MIDDLE and only gains LAST through the
                // check above.
                pClass = TransparentChannelPackage.MIDDLE;
                offset += packageSize;
            }
        }


        /// <summary>
        /// Bit flags stored in the second packet byte. FIRST and LAST can be combined, and MIDDLE
        /// (no bits set) marks a continuation packet.
        /// </summary>
        enum TransparentChannelPackage : byte
        {
            MIDDLE = 0x00,
            FIRST = 0x01,
            LAST = 0x02
        }

        #endregion
    }
}
