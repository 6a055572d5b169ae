/*
 * Represents one Hermes command block (a service id, a 16-bit address, a sensitivity flag and its
 * data) and parses a byte list into such blocks. Parsing walks blocks laid out as service id,
 * length, address low byte, address high byte, then length minus 2 data bytes. Each block's data
 * is a DataPackageView into the source list, not a copy. The sensitive flag only affects logging,
 * where ToString replaces the data with a placeholder text.
 */
using System;
using System.Collections.Generic;
using System.Text;
using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    class RawCommandBlock
    {
        public RawCommandBlock(int serviceId, int address, bool sensitive, IList<byte> data)
        {
            _serviceId = serviceId;
            _address = address;
            _sensitive = sensitive;
            _data = data;
        }

        public int ServiceId { get { return _serviceId; } }
        public int Address { get { return _address; } }
        public bool Sensitive { get { return _sensitive; } }

        public IList<byte> Data
        {
            get { return _data; }
        }

        public override string ToString()
        {
            StringBuilder sb = new StringBuilder();
            sb.AppendFormat("CommandBlock: SID = 0x{0:X2}; Address = 0x{1:X2}; Data =", _serviceId, _address);
            OMTeleLogFormater.AppendLogData(sb, _data, _sensitive, false);
            return sb.ToString();
        }

        /// <summary>
        /// size is an end index into data, not a count from start. Example: 05 04 01 00 AA BB at
        /// start gives service id 5, address 1 and data AA BB, and pos then moves on by 4 + 2 = 6.
        /// </summary>
        internal static IList<RawCommandBlock> GetCommandBlocks(IList<byte> data, int start, int size, bool sensitive)
        {
            var result = new List<RawCommandBlock>();
            int pos = start;
            while (pos < size)
            {
                if (size - pos < 4)
                {
                    throw new InvalidOperationException("Data too small for command block");
                }
                byte sid = data[pos];
                int len = data[pos + 1];
                // The length counts the 2 address bytes, so values under 2 are rejected, as is any
                // block that reaches past size.
                if (len < 2 || pos + 2 + len > size)
                {
                    throw new InvalidOperationException("Invalid command block length");
                }
                int address = data[pos + 2] | (data[pos + 3] << 8);
                
                var blockData = new DataPackageView(data, pos + 4, len-2);
                var block = new RawCommandBlock(sid, address, sensitive, blockData);
                result.Add(block);
                pos += len + 2;
            }
            return result;

        }

        [Obsolete("This version shopuld be removed after the switch has been completed. Move it to the RF specific class. It has nothing to do with general hermes")]
        internal static IList<RawCommandBlock> GetCommandBlocks(ITelegramType0 tele)
        {
            // Hermes data starts after 1 byte and takes its sensitivity from bit 0 of the first
            // telegram data byte. Power-on data starts after 3 bytes and is never marked
            // sensitive. Any other instruction yields no blocks.
            switch (tele.Instruction)
            {
                case Type0_Instruction.HERMES_DATA_INSTR:
                    return GetCommandBlocks(tele.Data.RawData, 1, tele.Data.RawDataLength, (tele.TelegramData[0] & 0x01) == 1);
                case Type0_Instruction.GALVONIA_POWER_ON_INSTR:
                    return GetCommandBlocks(tele.Data.RawData, 3, tele.Data.RawDataLength, false);
                default:
                    return new List<RawCommandBlock>();
            }    
        }

        private readonly int _serviceId;
        private readonly int _address;
        private readonly bool _sensitive;
        private readonly IList<byte> _data;
    }
}
