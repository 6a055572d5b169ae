namespace GALVONIA.WelraNor.ProtocolLayer.Compression
{
    using System;
    using System.IO;

    using NLog;

    using Ionic.Zlib;
    
    internal class CompressionHandler : ICompressionHandler
    {
        private ZlibCodec _compressor;
        private byte[] _output;
        private byte[] _dictionary;
        private int _outputSize = 512;
        private bool _firstCompressionAfterReset = true;

        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.ProtocolLayer.Compression.CompressionHandler");

        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="dictionary"></param>
        public CompressionHandler(byte[] dictionary)
        {
            this._dictionary = new byte[dictionary.Length];
            dictionary.CopyTo(this._dictionary, 0);
            this.InitCompressor();
        }

        /// <summary>
        /// Init compressor
        /// </summary>
        private void InitCompressor()
        {
            bool noWrap = true;

            if (this._compressor == null)
            {
                _logger.Debug("CompressionHandler: dictionary set");
            }
            else
            {
                _logger.Debug("CompressionHandler: dictionary reset");
            }

            // create ZlibCodec compressor instance
            this._compressor = new ZlibCodec();

            // initialize
            this._compressor.InitializeDeflate(CompressionLevel.BestCompression, noWrap);

            // set dictionary to be used for compression
            this._compressor.SetDictionary(this._dictionary);

            // reset indicator
            this._firstCompressionAfterReset = true;

            // reset output
            this._output = new byte[this._outputSize];
            this._compressor.OutputBuffer = this._output;
        }

        /// <summary>
        /// Resets the compressor to its initial dictionary
        /// </summary>
        public void ResetDictionary()
        {
            this.InitCompressor();
        }

        /// <summary>
        /// Do internal deflation using the Ionic.Zlib library.
        /// Remove zlib-PREFIX and trailing zlib-CRC from result data afterwards.
        /// </summary>
        /// <param name="data">Data to compress</param>
        /// <param name="isEncByteInData">Data contains the trailing 'ENC' byte.</param>
        /// <returns>Compressed data</returns>
        public byte[] CompressData(byte[] data, bool isEncByteInData)
        {
            int outputLen = 0;

            using (MemoryStream ms = new MemoryStream())
            {
                // Initialize hand-shaking:
                this._compressor.InputBuffer = data;                            // Set input data

                // Set available bytes: (remove 'enc'-byte if needed)
                this._compressor.AvailableBytesIn = data.Length - (isEncByteInData ? 1 : 0);

                this._compressor.NextIn = isEncByteInData ? 1 : 0;           // skip first bytes if they containg 'enc' : 'data-len'

                //Set outbuffer length
                this._output = new byte[this._outputSize];
                this._compressor.OutputBuffer = this._output;

                // Set available space remaining in the output buffer.
                this._compressor.AvailableBytesOut = this._outputSize;

                // Indicate the position in the output buffer to store the compressed data.
                this._compressor.NextOut = 0;

                // start deflate-compression, keep compressor state for next try
                int ret = this._compressor.Deflate(FlushType.Sync); 
                _logger.Info("CompressionHandler.CompressData: Deflate returned with : " + ret + ".");

                int prefixLen = 0;

                if (this._firstCompressionAfterReset)
                {
                    prefixLen += 2;     // remove zlib-PREFIX from output (2 bytes).
                }

                outputLen = this._compressor.NextOut;
                outputLen -= 4 + prefixLen;  // remove zlib-CRC from output (4 bytes).

                if (ret == ZlibConstants.Z_OK)
                {
                    if (this._firstCompressionAfterReset)
                    {
                        this._firstCompressionAfterReset = false;
                    }

                    if (this._compressor.AvailableBytesOut == 0)
                    {
                        _logger.Error("CompressionHandler.CompressData: Deflate output buffer full, more output might be pending.");
                    }
                }

                // write deflated data to output stream wihtout z-header and crc
                if (outputLen > 0)
                {
                    ms.Write(this._output, prefixLen, outputLen);
                }

                ms.Flush();
                return ms.ToArray();
            }
        }
    }
}
