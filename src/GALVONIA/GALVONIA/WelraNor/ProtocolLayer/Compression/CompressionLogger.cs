/*
 * Builds one-line debug records for telegrams passing through compression, with one public method
 * per direction and compressed state. Each method appends the sender and the serial and telegram
 * numbers. It then estimates the telegram length from the data length, a fixed 11 bytes, and one
 * extra byte for each 0x10 found in a rebuilt five-byte header and in the data. Ratios and the
 * first data byte, shown as ENC, follow. All text goes to a separately named logger and is built
 * only when that logger's debug level is on.
 */
namespace GALVONIA.WelraNor.ProtocolLayer.Compression
{
    using System;
    using System.Text;
    using NLog;
    using GALVONIA.WelraNor.Utils;

    /// <summary>
    ///  Logging for the compression protocol layer (company specific)
    /// </summary>
    internal static class CompressionLogger
    {

        // Logger
        private static Logger _comprLogger = LogManager.GetLogger("ZalmetroComprLog");

        #region LogCompressedTeleFromHost

        public static void LogCompressedTeleFromHost(CompressibleTelegram cTele)
        {
            // The IsDebugEnabled guard skips the array scans and string building when the record
            // would be discarded, and the same guard opens every public method.
            if (_comprLogger.IsDebugEnabled)
            {
                StringBuilder sb = new StringBuilder();

                AppendHeader(cTele, true, sb);
                sb.Append("|compressed:TRUE ");

                // add the compressed  data ratio
                byte[] data = cTele.TelegramData;
                byte[] radioData = cTele.RadioData;

                // get the telegram header
                byte[] header = GetTelegramHeader(cTele);

                // Both forms use the same header count, so only the data bytes change the
                // difference; e.g. 40 data bytes with one 0x10 in the data and none in the header
                // give 40+11+0+1 = 52.
                int lenTeleUncompr = data.Length + 11 + countDLEs(header) + countDLEs(data);
                int lenTeleCompr = radioData.Length + 11 + countDLEs(header) + countDLEs(radioData);
                // Subtracting one from each length leaves out the leading ENC byte, so 41 plain
                // and 21 compressed bytes give 20/40 and print 050.0%.
                AppendDataComprRatio(data.Length - 1, radioData.Length - 1, sb);
                AppendComprInfo(lenTeleUncompr, lenTeleCompr, sb);

                // This record reads ENC from the radio data, while the others read it from
                // TelegramData; an empty array throws IndexOutOfRangeException at this index.
                AppendEnc(radioData[0], sb);

                _comprLogger.Debug(sb.ToString());
            }
        }

        #endregion

        #region LogUncompressedTeleFromHost

        public static void LogUncompressedTeleFromHost(CompressibleTelegram cTele)
        {
            if (_comprLogger.IsDebugEnabled)
            {
                StringBuilder sb = new StringBuilder();

                AppendHeader(cTele, true, sb);
                // Unlike the client-side uncompressed record, this one prints the telegram's own
                // IsCompressed flag rather than a fixed FALSE.
                sb.Append("|compressed:" + cTele.IsCompressed.ToString().ToUpper());

                byte[] header = GetTelegramHeader(cTele);
                byte[] data = cTele.TelegramData;
                int l = data.Length + 11 + countDLEs(header) + countDLEs(data);
                sb.Append("|uncompr-tele:");
                sb.Append(l.ToString("D3"));

                AppendEnc(data[0], sb);

                _comprLogger.Debug(sb.ToString());
            }
        }

        #endregion

        #region LogCompressedTeleReceivedFromClient

        public static void LogCompressedTeleReceivedFromClient(ITelegramType0 tele, byte[] compressedTelegramData)
        {
            if (_comprLogger.IsDebugEnabled)
            {
                StringBuilder sb = new StringBuilder();

                AppendHeader(tele, false, sb);
                sb.Append("|compressed:TRUE ");

                // get the telegram header
                byte[] header = GetTelegramHeader(tele);

                byte[] unComprData = tele.TelegramData;
                int lenTeleUncompr = unComprData.Length + 11 + countDLEs(header) + countDLEs(unComprData);
                // The compressed length comes from the bytes passed in, and the uncompressed
                // length from the telegram's TelegramData.
                int lenTeleCompr = compressedTelegramData.Length + 11 + countDLEs(header) + countDLEs(compressedTelegramData);

                AppendDataComprRatio(unComprData.Length - 1, compressedTelegramData.Length - 1, sb);
                AppendComprInfo(lenTeleUncompr, lenTeleCompr, sb);
                AppendEnc(unComprData[0], sb);

                _comprLogger.Debug(sb.ToString());
            }
        }

        #endregion

        #region LogUnCompressedTeleReceivedFromClient

        public static void LogUnCompressedTeleReceivedFromClient(ITelegramType0 tele)
        {
            if (_comprLogger.IsDebugEnabled)
            {
                StringBuilder sb = new StringBuilder();

                AppendHeader(tele, false, sb);
                sb.Append("|compressed:FALSE");

                sb.Append("|uncompr-tele:");
                byte[] unComprData = tele.TelegramData;

                byte[] header = GetTelegramHeader(tele);
                int l = unComprData.Length + 11 + countDLEs(header) + countDLEs(unComprData);
                sb.Append(l.ToString("D3"));

                AppendEnc(unComprData[0], sb);

                _comprLogger.Debug(sb.ToString());
            }
        }

        #endregion

        #region Private methods

        /// <summary>
        /// Rebuilds only the bytes whose 0x10 occurrences feed the length estimate: the serial low
        /// byte, bits 8 to 15 of the serial, a zero byte, the telegram number and the instruction
        /// value, each truncated to one byte.
        /// </summary>
        private static byte[] GetTelegramHeader(ITelegramType0 tele)
        {
            byte[] header = new byte[] { 
              (byte) (tele.SerialNumber & 0xff),   // serial lsb
              (byte) (tele.SerialNumber >> 8),     // serial msb
              (byte) 0x00,                        // serial zero-byte (bytesum must be computed)
              (byte) tele.TelegramNumber,         // telegram number
              (byte) tele.Type0InstructionAsValue};            // instruction

            return header;
        }

        /// <summary>
        /// Host records pad the name with two spaces so host and client prefixes have equal width,
        /// and the telegram number is zero-padded to three digits.
        /// </summary>
        private static void AppendHeader(ITelegramType0 tele, bool isFromHost, StringBuilder sb)
        {
            sb.Append("from:");
            if (isFromHost)
            {
                sb.Append("Host  ");
            }
            else
            {
                sb.Append("Client");
            }

            sb.Append("|snr:");
            sb.Append(tele.SerialNumber.ToString());
            sb.Append("|tnr:");
            sb.Append(tele.TelegramNumber.ToString("D3"));
        }

        private static void AppendEnc(byte encByte, StringBuilder sb)
        {
            sb.Append("|ENC:");
            sb.Append(encByte.ToString("X2"));
        }

        private static void AppendDataComprRatio(int lenData, int lenComprData, StringBuilder sb)
        {
            // This is float division, so a zero lenData prints Infinity or NaN instead of
            // throwing; the percent format multiplies by 100, so 0.5 prints 050.0%.
            float f = lenComprData * 1.0f / lenData;
            sb.Append("|data-compr-ratio:" + String.Format("{0:000.0%}", f));
        }

        private static void AppendComprInfo(int lenUncompr, int lenCompr, StringBuilder sb)
        {
            sb.Append("|uncompr-tele:");
            sb.Append(lenUncompr.ToString("D3"));

            sb.Append("|compr-tele:");
            sb.Append(lenCompr.ToString("D3"));

            // A positive saved value prints with extra 000; otherwise saved is 000 and extra holds
            // the growth. For example, 30 uncompressed and 33 compressed bytes give saved 000,
            // extra 003 and ratio 110.0%. D3 pads to three digits, but longer values print in
            // full.
            int saved = lenUncompr - lenCompr;
            float f = lenCompr * 1.0f / lenUncompr;

            if (saved > 0)
            {
                sb.Append("|saved:" + saved.ToString("D3"));
                sb.Append("|extra:" + "000");
                sb.Append("|tele-compr-ratio:" + String.Format("{0:000.0%}", f));
            }
            else
            {
                sb.Append("|saved:" + "000");
                sb.Append("|extra:" + Math.Abs(saved).ToString("D3"));
                sb.Append("|tele-compr-ratio:" + String.Format("{0:000.0%}", f));
            }
        }

        #endregion

        #region Private static methods

        /// <summary>
        /// Counts bytes equal to 0x10; an empty array gives zero and a null array throws.
        /// </summary>
        internal static int countDLEs(byte[] data)
        {
            int count = 0;

            for (int i = 0; i < data.Length; i++)
            {
                if (data[i] == (byte)0x10)
                {
                    count++;
                }
            }

            return count;
        }

        #endregion
    }

}
