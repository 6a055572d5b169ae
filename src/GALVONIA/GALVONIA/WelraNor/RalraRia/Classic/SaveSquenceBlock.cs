/*
 * Packs up to 31 sequence blocks into a single save command. A four-byte header (ESC, 0xB8, sync
 * number, and a byte combining the execute-after-save flag with the block count) is followed by
 * each block's address, data length and data bytes. The total length and body bytes are computed
 * on first use and cached until Sequences is assigned again. The header bytes are rewritten on
 * every read, so SyncNumber and ExecuteAfterSave changes always show.
 */
using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.ProtocolLayer;


namespace GALVONIA.WelraNor.RalraRia.Classic
{
    class SaveSquenceBlock : CommandImpl, ISaveSequenceBlockCommand
    {

        #region Fields
        private ISequenceBlock[] _sequenceBlocks;
        private byte[] _rawData;
        private byte _syncNumber;
        private bool _executeAfterSave;
        /// <summary>
        /// −1 means the length has not yet been computed for the current blocks.
        /// </summary>
        private int _rawDataLength = -1;
        #endregion
        
        #region Construction
        
        internal SaveSquenceBlock(ISequenceBlock[] seqBlocks) 
        {
            // Goes through the Sequences setter so the 31-block limit is enforced at construction.
            Sequences = seqBlocks;
        }

        #endregion 

        #region IPresentation Members

        public override bool Sensitive
        {
            get
            {
                return false;
            }
            set
            {
            }
        }
        #endregion

        #region IData Members

        public byte[] RawData
        {
            get
            {
                if (_rawData == null)
                {
                    _rawData = new byte[RawDataLength];

                    // Block data starts after the four header bytes.
                    int idx = 4;
                    for (int loop = 0; loop < Sequences.Length; loop++)
                    {
                        ISequenceBlock seq = Sequences[loop];
                        // The address is written low byte first; for example, 0x1234 becomes 0x34,
                        // 0x12.
                        _rawData[idx++] = (byte)(seq.Address & 0x00FF);
                        _rawData[idx++] = (byte)((seq.Address & 0xFF00) >> 8);
                        _rawData[idx++] = (byte)seq.Data.RawDataLength;
                        // This copy runs only while the cache is empty, so changes made inside a
                        // block after the first read are not picked up.
                        Buffer.BlockCopy(seq.Data.RawData, 0, _rawData, idx, seq.Data.RawDataLength);
                        idx += seq.Data.RawDataLength;
                    }
                }
                _rawData[0] = 0x1B;
                _rawData[1] = 0xB8;
                _rawData[2] = SyncNumber;
                // The top bit is the execute flag and the rest is the count; with at most 31
                // blocks the addition never reaches bit 7, so 3 blocks with the flag set give
                // 0x83.
                _rawData[3] = (byte)((ExecuteAfterSave ? (byte)0x80 : (byte)0x00) + Sequences.Length);
                return _rawData;
            }
            set
            {
                throw new NotSupportedException("Use Sequences property instead.");
            }
        }

        public int RawDataLength
        {
            get
            {
                if (_rawDataLength == -1)
                {
                    _rawDataLength = 0;
                    for (int loop = 0; loop < _sequenceBlocks.Length; loop++)
                    {
                        _rawDataLength += 3; //  Address + DataLength
                        // Example: blocks with 5 and 2 data bytes give 3 + 5 + 3 + 2 + 4 = 17
                        // bytes in total.
                        _rawDataLength += _sequenceBlocks[loop].Data.RawDataLength;
                    }
                    _rawDataLength += 4; // 1B B8 sync number + sequence count
                }
                return _rawDataLength;
            }
        }

        #endregion
        #region IsaveSequenceBlockCommand Members

        public ISequenceBlock[] Sequences
        {
            get
            {
                return _sequenceBlocks;
            }
            set
            {
                if (value.Length > 31)
                    throw new ArgumentOutOfRangeException("Only up to 31 sequences can be stored in one single command");
                _sequenceBlocks = value;
                // Both caches are reset so the next read rebuilds the length and bytes for the new
                // blocks.
                _rawDataLength = -1;
                _rawData = null;
            }
        }

        public byte SyncNumber
        {
            get
            {
                return _syncNumber;
            }
            set
            {
                _syncNumber = value;
            }
        }

        public bool ExecuteAfterSave
        {
            get
            {
                return _executeAfterSave;
            }
            set
            {
                _executeAfterSave = value;
            }
        }


        #endregion
    }
}
