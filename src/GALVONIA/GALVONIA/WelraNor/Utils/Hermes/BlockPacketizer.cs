/*
 * Queues command blocks and drains them into a byte packet. Consecutive blocks with the same
 * service id and address are grouped under one 4-byte header: service id, length, address low
 * byte, address high byte. The length byte counts the 2 address bytes plus the data, which matches
 * how RawCommandBlock.GetCommandBlocks parses blocks back. Blocks leave the queue only once they
 * have been written, so whatever does not fit stays queued for the next GetPacket call.
 */
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Utils.Hermes
{
    /// <summary>
    /// This class turns a sequence of RawCommandBlocks into a protocol compliant
    /// Hermes data packet
    /// </summary>
    class BlockPacketizer
    {
        // Enqueue a command block
        public void Enqueue(RawCommandBlock block)
        {
            _blocks.Enqueue(block);
        }

        // Enqueue many command blocks
        public void Enqueue(IEnumerable<RawCommandBlock> blocks)
        {
            foreach(var b in blocks)
            {
                Enqueue(b);
            }
        }

        public bool IsEmpty
        {
            get
            {
                return _blocks.Count == 0;
            }
        }

        public void GetPacket(List<byte> packetData, int maxSize)
        {
            int collectedSize = 0;
            // The -1 start values differ from any non-negative id, so the first such block opens a
            // header.
            int curServiceId = -1;
            int curAddress = -1;
            int curHeaderIdx = -1;

            while(!IsEmpty)
            {
                var nextBlock = _blocks.Peek();
                bool startNew = curServiceId != nextBlock.ServiceId || curAddress != nextBlock.Address;
                int blockSize = nextBlock.Data.Count;
                // A group's length byte cannot exceed 255, so a same-group block that would push
                // it over starts a new header instead.
                if (!startNew && blockSize + collectedSize > 255)
                {
                    startNew = true;
                }
                if (startNew)
                {
                    blockSize += 4;
                }
                // packetData.Count includes any bytes already in the caller's list. A block that
                // does not fit has only been peeked, so it stays at the head of the queue.
                if (packetData.Count + blockSize > maxSize)
                {
                    break;
                }
                if (startNew)
                {
                    if (curHeaderIdx >= 0)
                    {
                        // Back-fills the length of the group just finished before the next header
                        // is written.
                        packetData[curHeaderIdx] = (byte)collectedSize;
                    }

                    collectedSize = 2;
                    
                    // Append the 4 bytes
                    packetData.Add((byte)nextBlock.ServiceId);
                    curHeaderIdx = packetData.Count;
                    packetData.Add(0);      // Length will be filled out in the next iteration
                    packetData.Add((byte)(nextBlock.Address & 0xFF));
                    packetData.Add((byte)((nextBlock.Address & 0xFF00) >> 8));
                    
                    curServiceId = nextBlock.ServiceId;
                    curAddress = nextBlock.Address;
                }

                packetData.AddRange(nextBlock.Data);
                collectedSize += nextBlock.Data.Count;
                
                _blocks.Dequeue();
            }

            if (curHeaderIdx >= 0)
            {
                // Example: blocks of 3 and 5 data bytes with the same id and address give one
                // header with length 2 + 3 + 5 = 10, and 12 bytes in total.
                packetData[curHeaderIdx] = (byte)collectedSize;
            }
        }

        private Queue<RawCommandBlock> _blocks = new Queue<RawCommandBlock>();

    }
}
