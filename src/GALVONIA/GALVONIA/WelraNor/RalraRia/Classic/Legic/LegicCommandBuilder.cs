/*
 * Builds Legic card commands by two routes through one shared base CommandBuilder. Cash and data
 * operations come back as command objects configured with search properties, then are reported
 * through CommandCreated. UID reading and cash option setup are encoded as raw escape byte
 * sequences and passed to SendSequence. Arguments for the raw sequences are range-checked before
 * any bytes are built, so an ArgumentOutOfRangeException reaches the caller before anything is
 * handed to the base builder.
 */
using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.RalraRia.Classic.List;


namespace GALVONIA.WelraNor.RalraRia.Classic.Legic
{
    /// <summary>
    /// Implementation of a command builder that can be used to generate
    /// commands to handle legic requests for the drivers of the LEO_family.
    /// </summary>
    class LegicCommandBuilder : ILegicCommands
    {
        #region Fields

        /// <summary>
        /// Base builder that receives every command object or byte sequence made here; it is set
        /// once in the constructor.
        /// </summary>
        private CommandBuilder _baseCmdBuilder;

        #endregion
        #region Construction
        public LegicCommandBuilder(CommandBuilder baseCmdBuilder)
        {
            _baseCmdBuilder = baseCmdBuilder;
        }


        #endregion
        #region Shortcuts
        /// <summary>
        /// Shortcut for base command builder
        /// raised if a new command was created
        /// </summary>
        /// <param name="cmd">the command to send</param>
        public void CommandCreated(ICommand cmd)
        {
            _baseCmdBuilder.CommandCreated(cmd);
        }
        /// <summary>
        /// Shortcut for base command builder
        /// </summary>
        /// <param name="data">the bytes to send</param>
        /// <returns>the command instance</returns>
        protected ICommand SendSequence(byte[] data)
        {
            return _baseCmdBuilder.SendSequence(data);
        }
        #endregion

        #region ILegicCommands Member

        public ILegicCommand DevaluateCash(string searchUID, int index, int value)
        {
            // The boolean selects the direction: false here for devaluation, true in RevaluateCash
            // below. The search properties are read, changed and assigned back through the
            // SearchProperties setter rather than edited in place.
            ILegicCommand res = new LegicDeReValuateCashImpl(false, value);
            SearchSegmentProperties properties = res.SearchProperties;
            properties.SearchUID = searchUID;
            properties.SearchIndex = index;
            res.SearchProperties = properties;
            // Registration comes after the search UID and index are written back, so the base
            // builder receives the command already configured.
            CommandCreated(res);
            return res;
        }

        public ILegicCommand RevaluateCash(string searchUID, int index, int value)
        {
            ILegicCommand res = new LegicDeReValuateCashImpl(true, value);
            SearchSegmentProperties properties = res.SearchProperties;
            properties.SearchUID = searchUID;
            properties.SearchIndex = index;
            res.SearchProperties = properties;
            CommandCreated(res);
            return res;
        }

        public ILegicCommand ReadCash(int index)
        {
            // Unlike the cash changes, only the search index is set here; the search UID keeps
            // whatever value the new command starts with.
            ILegicCommand res = new LegicReadCashImpl();
            SearchSegmentProperties properties = res.SearchProperties;
            properties.SearchIndex = index;
            res.SearchProperties = properties;

            CommandCreated(res);
            return res;
        }

        public ILegicReadDataCommand ReadData(int dataAddress, int dataLength, int searchIndex, int stampLength)
        {
            ILegicReadDataCommand res = new LegicReadDataCommandImpl();
            res.DataAddress = dataAddress;
            res.DataLength = dataLength;
            SearchSegmentProperties properties = res.SearchProperties;
            properties.SearchIndex = searchIndex;
            // Stamp length is set along with the index, while address and length of the data to
            // read are plain properties on the command itself.
            properties.StampLength = stampLength;
            res.SearchProperties = properties;
            CommandCreated(res);
            return res;
        }

        public ICommand ReadUIDs(int timeout)
        {
            // The timeout fits in the low six bits (60 = 0x3C), leaving bits 6 and 7 for flags.
            // This overload always sets 0x80 and leaves 0x40 clear; for example, timeout 10 is
            // sent as 0x8A.
            if (timeout > 0x3C || timeout < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.ReadUIDs: Parameter timeout is out of range. Valid values: 0 to 60");
            return SendSequence(CreateReadUID(timeout | 0x80));
        }

        public ICommand ReadUIDs(int timeout, bool clearKeyActivationEnabled, bool enableCardReader)
        {
            if (timeout > 0x3C || timeout < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.ReadUIDs: Parameter timeout is out of range. Valid values: 0 to 60");

            // Bit 0x40 carries clearKeyActivationEnabled and bit 0x80 carries enableCardReader,
            // each set or cleared explicitly. For example, timeout 20 (0x14) with both true
            // becomes 0xD4, and with only the reader enabled it becomes 0x94.
            if (clearKeyActivationEnabled)
                timeout |= 0x40;
            else
                timeout &= ~0x40;
            if (enableCardReader)
                timeout |= 0x80;
            else
                timeout &= ~0x80;

            return SendSequence(CreateReadUID(timeout));
        }

        private byte[] CreateReadUID(int timeout)
        {
            // Five-byte escape sequence whose last byte is the combined timeout and flag value;
            // the cast keeps only its low byte.
            return new byte[] { 0x1B, 0xB6, 0x02, 0x01, (byte)timeout };
        }

        public ICommand SetCashOptions(int timeout, int cashTimeout, int cashRetries, int sscApplication, int objectNumber, int currency)
        {
            // Each argument is checked against the width of the field it goes into: one byte for
            // the timeouts, retries and application, two bytes for object number and currency.
            if (timeout > 0x3C || timeout < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter timeout is out of range. Valid values: 0 to 60");
            if (cashTimeout > 0xFF || cashTimeout < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter cashTimeout is out of range. Valid values: 0 to 255");
            if (cashRetries > 0xFF || cashRetries < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter cashRetries is out of range. Valid values: 0 to 255");
            if (sscApplication > 255 || sscApplication < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter sscApplication is out of range. Valid values: 0 to 255");
            if (objectNumber > 0xFFFF || objectNumber < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter objectNumber is out of range. Valid values: 0 to 65535");
            if (currency > 0xFFFF || currency < 0)
                throw new ArgumentOutOfRangeException("LegicCommandBuilder.SetCashOptions: Parameter currency is out of range. Valid values: 0 to 65535");

            byte[] data = new byte[12];
            data[0] = 0x1B;
            data[1] = 0xB6;
            data[2] = 0x06;
            data[3] = 0x08;
            data[4] = (byte)timeout;
            data[5] = (byte)cashTimeout;
            data[6] = (byte)cashRetries;
            data[7] = (byte)sscApplication;
            // Two-byte values are written high byte first; for example, objectNumber 0x1234 gives
            // data[8] = 0x12 and data[9] = 0x34.
            data[8] = (byte)((0xFF00 & objectNumber) >> 8);
            data[9] = (byte)((0x00FF & objectNumber));
            data[10] = (byte)((0xFF00 & currency) >> 8);
            data[11] = (byte)((0x00FF & currency));

            return SendSequence(data);
        }
        #endregion
    }
}
