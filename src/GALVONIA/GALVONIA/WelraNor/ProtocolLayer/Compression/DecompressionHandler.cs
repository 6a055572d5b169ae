namespace GALVONIA.WelraNor.ProtocolLayer.Compression
{
    using System;
    using System.IO;
    using System.Text;

    using NLog;

    using Ionic.Zlib;

    using GALVONIA.WelraNor.Utils;

    /// <summary>
    /// This class supports decompression on sending and receiving for during compression.
    /// </summary>
    internal class DecompressionHandler : IDecompressionHandler
    {
        private DeflateStream _inflator;
        private MemoryStream _dms = new MemoryStream(255);

        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Compression.DecompressionHandler");

        // Constructor
        public DecompressionHandler()
        {
            this._inflator = new DeflateStream(this._dms, CompressionMode.Decompress, CompressionLevel.BestCompression, true);
            _logger.Debug("DecompressionHandler: decompressor (DeflateStream) created.");
        }

        // Public methods

        public byte[] DecompressData(byte[] data, bool isEncByteInData, bool isCompressed)
        {
            this.CallInflate(data, isEncByteInData, isCompressed, "DecompressData");

            return this.GetInflateResult();
        }

        public void UpdateDictionary(byte[] uncompressedData, bool isEncByteInData)
        {
            this.CallInflate(uncompressedData, isEncByteInData, false, "UpdateDictionary");
        }

        // Private methods

        private void ResetMemoryStreamForInflator()
        {
            this._dms.SetLength(0);
            this._dms.Position = 0;
        }

        private void CallInflate(byte[] data, bool dataContainsEncByte, bool dataCompressed, string methodName)
        {
            // format data so that it can be decompressed
            byte[] formatedZData = this.FormatDataForDecompressor(data, dataContainsEncByte, false, true, dataCompressed);

            // clear memory stream
            this.ResetMemoryStreamForInflator();

            // set flush mode
            this._inflator.FlushMode = FlushType.Sync;

            // decompress data
            this._inflator.Write(formatedZData, 0, formatedZData.Length);
            this._inflator.Flush();

            // log result
            if (dataContainsEncByte && (data != null)) 
            {
                // bit 0 of the ENC byte marks sensitive data
                if (ByteUtils.GetFlag(data[0], 1))
                {
                    _logger.Debug("DecompressionHandler." + methodName + ": sensitive data");
                }
                else
                {
                    if (dataCompressed)
                    {
                        _logger.Debug("DecompressionHandler." + methodName + ": res: " + ByteArrayToString(this._dms.ToArray()));
                    }
                    else
                    {
                        _logger.Debug("DecompressionHandler." + methodName + ": uncompressed data");
                    }
                }
            }

        }

        private byte[] GetInflateResult()
        {
            return this._dms.ToArray();
        }

        public static string ByteArrayToString(byte[] data)
        {
            int len = data.Length;

            StringBuilder sb = new StringBuilder(len*3);

            for (int i = 0; i < len; i++)
            {
                sb.AppendFormat("{0:x2} ", data[i]);
            }

            return sb.ToString();
        }

        protected internal byte[] FormatDataForDecompressor(byte[] data, bool isENCinData, bool zlibHeaderNeeded, bool trailingBytesNeeded, bool isCompressed)
        {
        /*

        Da dir das DeflateStream aber kein Ende der Eingabedaten signalisiert wird, 
        müssen die Daten vorher noch verpackt werden:

        { 0x0D, 0x14, 0xAF, 0x8A, 0x0D, 0x00 }                  aktuelle Buftemp-Datenübertragung
        { 0x78, 0xDA, 0x00, 0x07, 0x00, 0xF8, 0xFF, 0x0D, 0x14, 
         0xAF, 0x8A, 0x0D, 0x00, 0x00, 0x00, 0xFF, 0xFF }         vorbereitete Übertragung

        Struktur:
          { 0x78 }                zlib-Header, 1 Byte
          { 0xDA }                zlib-Header, 1 Byte
          { 0x00 }                inflate-option (non-compress), 1 Byte
          { 0x07, 0x00 }          Länge der deflate-Daten (Low-Byte zuerst), 2 Byte
          { 0xF8, 0xFF }          Complement der Länge (Low-Byte zuerst), 2 Byte
          { 0x0D, 0x00 }          ENC-Byte + eigentliche deflate-Daten, 6 Byte
          { 0x00, 0x00, 0xFF, 0xFF }      Data End-of-Stream, 4 Byte

        Die Daten ohne Struktur wandern weiter an den inflater.

        */

            MemoryStream ms = new MemoryStream(data.Length);

            if (zlibHeaderNeeded)
            {
                ms.WriteByte((byte)0x78);           // zlib-Header1
                ms.WriteByte((byte)0xDA);           // zlib-Header2
            }

            if (!isCompressed)
            {
                int l = data.Length;
                if (isENCinData)
                {
                    l--;
                }

                // struktur wird nur im uncompressed-modus benoetigt,
                // bzw. wenn das letzte MfB keine deflat-daten beinhaltet.
                byte[] header = {
                   (byte)0x00,             // Deflat-Option wird hier ueberschrieben!
                   (byte) l,               // Low-Byte Länge   
                   (byte)0x00,             // Hi-Byte Länge
                   (byte) ~l,              // Low-Byte Negation          
                   (byte)0xff};            // Hi-Byte Negation      

                // schreibe 5 bytes inflate-parameter, E-bit und laenge etc.
                ms.Write(header, 0, header.Length);

            }

            int offset = 0;

            if (isENCinData)
            {
                // schreibe ENC-Byte
                offset = 1;
            }

            // schreibe eigentliche Daten
            ms.Write(data, offset, data.Length - offset);

            if (!isCompressed)
            {
                // schreibe 0x00 als letztes byte bei der
                // uncompressed-Datenübertragung, wird hier ueberschrieben
                ms.WriteByte(0x00);
            }

            if (trailingBytesNeeded)
            {
                byte[] trail = new byte[4] { 0x00, 0x00, 0xff, 0xff };

                // Da das Ende der Input-Daten nicht signalisiert wird,
                // muessen vier Bytes hinten dran gehaengt werden.
                // Diese 4 Bytes tauchen im Output nicht wieder auf.
                ms.Write(trail, 0, trail.Length);
            }

            return ms.ToArray();
        }
    }
}
