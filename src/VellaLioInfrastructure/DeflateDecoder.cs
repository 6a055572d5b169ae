/*
 * Decodes a compressed stream made of blocks, each holding either stored bytes or Huffman-coded
 * literals and back-references, and writes the result to an output stream. Decompress pulls 80 KB
 * at a time from an Inflater. The Inflater reads a block header whenever no block is open, then
 * fills the caller's buffer from that block. It reads input through BitReader, least-significant
 * bit first, and keeps every output byte in a HistoryWindow so later back-references can copy from
 * it. A back-reference that does not fit in the caller's buffer is remembered and finished on the
 * next Read.
 */
using System;
using System.IO;

internal sealed class DeflateDecoder
{
    public static void Decompress(Stream input, Stream output)
    {
        byte[] buffer = new byte[81920];
        DeflateDecoder.Inflater inflater = new DeflateDecoder.Inflater(input);
        int read;
        // The loop ends only when Read returns 0, which for a non-zero count means the block
        // flagged as last has been fully read.
        while ((read = inflater.Read(buffer, 0, buffer.Length)) > 0)
        {
            output.Write(buffer, 0, read);
        }
    }

    public sealed class Inflater
    {
        private const int StoredBlock = 1;
        private const int DynamicBlock = 2;
        private const int FixedBlock = 5;
        private const int EndOfBlockSymbol = 256;

        private DeflateDecoder.BitReader input;
        private de tables;
        private bool lastBlock;
        private int storedRemaining;
        private long blockStart;
        private long blockEnd;
        private bool finished;
        /// <summary>
        /// Bytes of the current back-reference still to copy; this stays non-zero between calls
        /// when a match did not fit in the caller's buffer.
        /// </summary>
        private int matchRemaining;
        /// <summary>
        /// For coded blocks this becomes true once the end symbol is seen; stored blocks set it at
        /// header time so the coded branch in ReadBlockData is skipped.
        /// </summary>
        private bool endOfBlock;
        /// <summary>
        /// A window of 32769 bytes: back-reference distances up to this size are accepted.
        /// </summary>
        private DeflateDecoder.HistoryWindow history = new DeflateDecoder.HistoryWindow(32769);
        /// <summary>
        /// -1 means no block is open, so the next Read reads a header.
        /// </summary>
        private int blockType = -1;
        private int matchDistance = -1;

        public Inflater(Stream input)
        {
            this.input = new DeflateDecoder.BitReader(input);
        }

        public int Read(byte[] buffer, int offset, int count)
        {
            if (count == 0)
            {
                return 0;
            }
            if (this.finished)
            {
                return 0;
            }
            int total = 0;
            while (total < count)
            {
                // Headers are read until a block opens or ReadBlockHeader reports that no block
                // follows the last one.
                while (this.blockType < 0 && !this.finished)
                {
                    this.finished = !this.ReadBlockHeader();
                }
                if (this.finished)
                {
                    break;
                }
                int read = this.ReadBlockData(buffer, offset + total, count - total);
                if (read > 0)
                {
                    total += read;
                }
                else
                {
                    // A block that yields nothing is finished, so blockType is reset and the next
                    // pass reads the following header.
                    this.blockType = -1;
                }
            }
            return total;
        }

        private bool ReadBlockHeader()
        {
            // Once the last-block flag has been seen no further header is read, and Read treats
            // the stream as finished.
            if (this.lastBlock)
            {
                return false;
            }
            this.blockStart = this.input.Position;
            // One flag bit, then a three-bit type value.
            this.lastBlock = this.input.ReadBits(1) > 0;
            this.blockType = this.input.ReadBits(3);
            if (this.blockType == StoredBlock)
            {
                // Stored data starts on a byte boundary, so the leftover bits of the current byte
                // are dropped before the 16-bit count is read and combined with a fixed XOR mask.
                this.input.AlignToByte();
                this.storedRemaining = this.input.ReadBits(16) ^ 4122;
                this.tables = null;
                this.endOfBlock = true;
            }
            else if (this.blockType == FixedBlock)
            {
                this.storedRemaining = 0;
                // Blocks of type FixedBlock use the prebuilt tables in cy.acj, and no table data
                // is read from the stream for them.
                this.tables = cy.acj;
                this.endOfBlock = false;
            }
            else if (this.blockType == DynamicBlock)
            {
                dc[] literalLengths;
                dc[] distanceLengths;
                // Dynamic blocks carry their own code lengths, which are read first and turned
                // into tables by cy.act.
                this.ReadDynamicTables(this.input, out literalLengths, out distanceLengths);
                this.storedRemaining = 0;
                this.tables = cy.act(literalLengths, distanceLengths);
                this.endOfBlock = false;
            }
            this.blockEnd = this.input.Position;
            return true;
        }

        private int ReadBlockData(byte[] buffer, int offset, int count)
        {
            int start = offset;
            // Stored bytes are copied straight from the input, up to the smaller of the request
            // and what remains. They are also recorded in history so later back-references can
            // reach them.
            if (this.blockType == StoredBlock)
            {
                if (this.storedRemaining > 0)
                {
                    int length = Math.Min(count, this.storedRemaining);
                    length = this.input.ReadBytes(buffer, offset, length);
                    this.history.Write(buffer, offset, length);
                    this.storedRemaining -= length;
                    count -= length;
                    offset += length;
                }
            }
            else if (!this.endOfBlock)
            {
                // A match left unfinished by the previous call is completed before any new symbol
                // is decoded.
                if (this.matchRemaining > 0)
                {
                    this.CopyMatch(buffer, ref offset, ref count);
                }
                while (count > 0)
                {
                    // Values below 256 are literal bytes, 256 ends the block, and 257 to 285 start
                    // a back-reference.
                    int symbol = DecodeSymbol(this.input, this.tables.adv);
                    this.endOfBlock = symbol == EndOfBlockSymbol;
                    if (this.endOfBlock)
                    {
                        break;
                    }
                    if (symbol < EndOfBlockSymbol)
                    {
                        buffer[offset++] = (byte)symbol;
                        this.history.WriteByte((byte)symbol);
                        count -= 1;
                    }
                    else if (symbol <= 285)
                    {
                        int length = DecodeLength(this.input, symbol);
                        int distance = DecodeDistance(this.input, this.tables.adw);
                        // The distance must lie within the window and reach no further back than
                        // the bytes produced so far; after 10 output bytes, a distance of 11 is
                        // rejected.
                        if (distance <= 0 || distance > this.history.Size || distance > this.history.TotalWritten)
                        {
                            throw new InvalidDataException("Back-reference distance is outside the history window.");
                        }
                        // The match is stored before copying so CopyMatch can leave any unfinished
                        // part in matchRemaining if count runs out.
                        this.matchDistance = distance;
                        this.matchRemaining = length;
                        this.CopyMatch(buffer, ref offset, ref count);
                    }
                }
            }
            this.blockEnd = this.input.Position;
            return offset - start;
        }

        private void CopyMatch(byte[] buffer, ref int offset, ref int count)
        {
            // Copies min(matchRemaining, count) bytes. The chunk read from history is at most
            // distance bytes long, so an overlapping match repeats it: distance 1 with length 4
            // reads one byte and writes it four times. Each piece also goes into history so later
            // matches see it.
            int length = Math.Min(this.matchRemaining, count);
            byte[] chunk = this.history.ReadBack(this.matchDistance, Math.Min(length, this.matchDistance));
            count = count - length;
            this.matchRemaining = this.matchRemaining - length;
            while (length > chunk.Length)
            {
                Array.Copy(chunk, 0, buffer, offset, chunk.Length);
                offset = offset + chunk.Length;
                length -= chunk.Length;
                this.history.Write(chunk, 0, chunk.Length);
            }
            Array.Copy(chunk, 0, buffer, offset, length);
            offset = offset + length;
            this.history.Write(chunk, 0, length);
        }

        public bool Skip(int count)
        {
            // Discards up to count decoded bytes in 1024-byte reads. It returns true if all were
            // skipped, false if the data ended first, and true at once when count is zero or less.
            byte[] buffer = new byte[1024];
            int read;
            while (count > 0 && (read = this.Read(buffer, 0, Math.Min(1024, count))) > 0)
            {
                count = count - read;
            }
            return count <= 0;
        }

        public void SkipToEnd()
        {
            // Decodes and discards everything left in the stream.
            byte[] buffer = new byte[1024];
            do
            {
            }
            while (this.Read(buffer, 0, 1024) > 0);
        }

        private static int DecodeSymbol(DeflateDecoder.BitReader input, dd node)
        {
            // Walks the tree one input bit at a time, taking adu on a 1 and adt on a 0, until it
            // reaches a node with adr set; that node's ads is the symbol. A null branch means the
            // bits match no code.
            while (node != null && !node.adr)
            {
                node = input.ReadBits(1) > 0 ? node.adu : node.adt;
            }
            if (node == null)
            {
                throw new InvalidDataException("Invalid Huffman code in compressed stream.");
            }
            return node.ads;
        }

        private static int DecodeLength(DeflateDecoder.BitReader input, int symbol)
        {
            int baseLength;
            int extraBits;
            // The result is the base that cy.acw gives for the symbol, plus extraBits further bits
            // read as a number.
            cy.acw(symbol, out baseLength, out extraBits);
            if (extraBits > 0)
            {
                return baseLength + input.ReadBits(extraBits);
            }
            return baseLength;
        }

        private static int DecodeDistance(DeflateDecoder.BitReader input, dd tree)
        {
            int code = DecodeSymbol(input, tree);
            // The decoded distance symbol indexes cy.acn for the base and cy.aco for the count of
            // extra bits.
            int baseDistance = cy.acn[code];
            int extraBits = cy.aco[code];
            if (extraBits > 0)
            {
                return baseDistance + input.ReadBits(extraBits);
            }
            return baseDistance;
        }

        private void ReadDynamicTables(DeflateDecoder.BitReader input, out dc[] literalLengths, out dc[] distanceLengths)
        {
            // Each count is a field value plus an offset: 257..288 literal/length lengths, 1..32
            // distance lengths and 4..19 code-length lengths. For example, a 5-bit value of 29
            // gives 286.
            int literalCount = input.ReadBits(5) + 257;
            int distanceCount = input.ReadBits(5) + 1;
            int codeLengthCount = input.ReadBits(4) + 4;
            int[] order = cy.ack;
            int[] codeLengthLengths = new int[19];
            // Code-length lengths arrive in the order cy.ack gives, and the entries that are not
            // sent stay 0.
            for (int i = 0; i < codeLengthCount; i++)
            {
                codeLengthLengths[order[i]] = input.ReadBits(3);
            }
            dd codeLengthTree = cy.acu(cy.acr(codeLengthLengths));
            // Both sets of lengths are decoded as one sequence so a repeat can run across the
            // boundary; the sequence is then split at literalCount.
            int[] lengths = ReadCodeLengths(input, codeLengthTree, literalCount + distanceCount);
            literalLengths = new dc[literalCount];
            for (int i = 0; i < literalCount; i++)
            {
                literalLengths[i].adq = lengths[i];
            }
            cy.acs(literalLengths);
            distanceLengths = new dc[distanceCount];
            for (int i = 0; i < distanceCount; i++)
            {
                distanceLengths[i].adq = lengths[i + literalCount];
            }
            cy.acs(distanceLengths);
        }

        private static int[] ReadCodeLengths(DeflateDecoder.BitReader input, dd tree, int count)
        {
            int[] lengths = new int[count];
            for (int i = 0; i < count; i++)
            {
                int symbol = DecodeSymbol(input, tree);
                // Symbols 0 to 15 are lengths, 16 repeats the previous length 3 to 6 times, 17
                // gives 3 to 10 zeros and 18 gives 11 to 138 zeros.
                if (symbol < 16)
                {
                    lengths[i] = symbol;
                }
                else if (symbol == 16)
                {
                    int repeat = input.ReadBits(2) + 3;
                    // A repeat needs a previous length, and no run may pass the end of the array;
                    // either violation throws.
                    if (i == 0 || i + repeat > count)
                    {
                        throw new InvalidDataException("Invalid code length repeat in compressed stream.");
                    }
                    for (int j = 0; j < repeat; j++)
                    {
                        lengths[i + j] = lengths[i - 1];
                    }
                    // The loop's i++ supplies the last step, so i lands on the next free index:
                    // with i = 5 and repeat 3, indexes 5..7 are filled and the next i is 8.
                    i += repeat - 1;
                }
                else if (symbol == 17)
                {
                    int zeros = input.ReadBits(3) + 3;
                    if (i + zeros > count)
                    {
                        throw new InvalidDataException("Invalid code length repeat in compressed stream.");
                    }
                    // Zero runs only move the index forward, because the new array already holds
                    // 0.
                    i += zeros - 1;
                }
                else if (symbol == 18)
                {
                    int zeros = input.ReadBits(7) + 11;
                    if (i + zeros > count)
                    {
                        throw new InvalidDataException("Invalid code length repeat in compressed stream.");
                    }
                    i += zeros - 1;
                }
            }
            return lengths;
        }
    }

    /// <summary>
    /// Buffers input bytes in a 32-bit word and hands out bits least-significant first. Position
    /// counts bits, including those dropped by alignment and whole bytes read through ReadBytes.
    /// </summary>
    private sealed class BitReader
    {
        private uint bitBuffer;
        private int bitsConsumed;
        private int bitsAvailable;
        private Stream stream;
        internal long Position;

        internal BitReader(Stream stream)
        {
            this.stream = stream;
        }

        internal int ReadBits(int count)
        {
            this.Position = this.Position + count;
            int needed = count - (this.bitsAvailable - this.bitsConsumed);
            while (needed > 0)
            {
                // Each new byte is placed above the bits already held. At the end of input
                // ReadByte gives -1, and the checked cast throws OverflowException.
                this.bitBuffer = this.bitBuffer | checked((uint)this.stream.ReadByte()) << this.bitsAvailable;
                this.bitsAvailable += 8;
                needed -= 8;
            }
            // For example, with an empty buffer, count 3 and next byte 0xB5, the buffer becomes
            // 0xB5, the result is 0xB5 & 7 = 5, and three bits are consumed.
            int result = (int)(this.bitBuffer >> this.bitsConsumed) & ((1 << count) - 1);
            this.bitsConsumed += count;
            if (this.bitsAvailable == this.bitsConsumed)
            {
                this.bitsAvailable = this.bitsConsumed = 0;
                this.bitBuffer = 0u;
                return result;
            }
            // Once at least a whole byte is consumed it is shifted out, leaving room in the 32-bit
            // buffer for further bytes.
            if (this.bitsConsumed >= 8)
            {
                this.bitBuffer >>= this.bitsConsumed;
                this.bitsAvailable -= this.bitsConsumed;
                this.bitsConsumed = 0;
            }
            return result;
        }

        internal void AlignToByte()
        {
            // Bits left in the buffer are counted into Position and dropped, so the next read
            // starts at a fresh byte.
            if (this.bitsAvailable != this.bitsConsumed)
            {
                this.Position += this.bitsAvailable - this.bitsConsumed;
            }
            this.bitsAvailable = this.bitsConsumed = 0;
            this.bitBuffer = 0u;
        }

        internal int ReadBytes(byte[] buffer, int offset, int count)
        {
            int read = this.stream.Read(buffer, offset, count);
            // Position is kept in bits, so the byte count is multiplied by 8.
            this.Position += read << 3;
            return read;
        }
    }

    /// <summary>
    /// A ring buffer of the most recent Size output bytes: position is the next write index and
    /// TotalWritten the count of bytes ever written.
    /// </summary>
    private sealed class HistoryWindow
    {
        private byte[] buffer;
        private int position;
        internal int Size;
        internal long TotalWritten;

        internal HistoryWindow(int size)
        {
            this.Size = size;
            this.buffer = new byte[size];
        }

        internal void WriteByte(byte value)
        {
            this.buffer[this.position++] = value;
            if (this.position >= this.Size)
            {
                this.position = 0;
            }
            this.TotalWritten += 1L;
        }

        internal void Write(byte[] data, int offset, int count)
        {
            this.TotalWritten += count;
            // A write at least Size bytes long keeps only its last Size bytes, stored from index
            // 0.
            if (count >= this.Size)
            {
                Array.Copy(data, offset + count - this.Size, this.buffer, 0, this.Size);
                this.position = 0;
                return;
            }
            if (this.position + count > this.Size)
            {
                // Wrap example: with Size 10, position 8 and count 5, the first 2 bytes go to
                // 8..9, the remaining 3 to 0..2, and position becomes 3.
                int first = this.Size - this.position;
                int rest = this.position + count - this.Size;
                Array.Copy(data, offset, this.buffer, this.position, first);
                Array.Copy(data, offset + first, this.buffer, 0, rest);
                this.position = rest;
                return;
            }
            Array.Copy(data, offset, this.buffer, this.position, count);
            this.position += count;
            if (this.position == this.Size)
            {
                this.position = 0;
            }
        }

        internal byte[] ReadBack(int distance, int length)
        {
            byte[] result = new byte[length];
            // When the start lies behind the wrap point it is read from the end of the buffer:
            // with Size 10, position 2, distance 5 and length 4, tail is 3, so bytes 7..9 are
            // read, then byte 0.
            if (this.position < distance)
            {
                int tail = distance - this.position;
                if (tail < length)
                {
                    Array.Copy(this.buffer, this.Size - tail, result, 0, tail);
                    Array.Copy(this.buffer, 0, result, tail, length - tail);
                }
                else
                {
                    Array.Copy(this.buffer, this.Size - tail, result, 0, length);
                }
            }
            else
            {
                // Without a wrap, the bytes start distance places back from position.
                Array.Copy(this.buffer, this.position - distance, result, 0, length);
            }
            return result;
        }
    }
}
