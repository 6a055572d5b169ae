/*
 * Formats telegrams into single log lines and passes them to a logger chosen by the subclass. Both
 * write methods build a header, the telegram number and the instruction in hex, then either a
 * sensitivity marker or the data bytes, and hand the text to the abstract Write. They are
 * synchronized on the instance, so lines from concurrent callers do not interleave.
 * ZalmetroTeleLog and ZalmetroSerialTeleLog differ only in their logger and in the serialLogging
 * flag. That flag selects which bytes are logged for outgoing compressible telegrams.
 */
using GALVONIA.WelraNor.ProtocolLayer.Compression;
using GALVONIA.WelraNor.Utils;

using System.Collections.Generic;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Text;
using GALVONIA.WelraNor.Utils.Logging;

namespace GALVONIA.WelraNor.ProtocolLayer
{
    /// <summary>
    /// Writes incoming and sent telegrams to a log file.
    /// </summary>
    internal abstract class ZalmetroTeleLogfileWriterImpl : IZalmetroTeleLogfileWriter
    {
        /// <summary>
        /// Gates both write methods. It starts false, and the subclasses shown set it true in their
        /// constructors.
        /// </summary>
        protected bool _logFileEnabled = false;
        protected bool _serialLogging = false;
        public ZalmetroTeleLogfileWriterImpl(bool serialLogging)
        {
            _serialLogging = serialLogging;
        }

        /// <summary>
        /// Data selection: incoming telegrams log TelegramData. Outgoing compressible telegrams
        /// that have RadioData log RadioData in the serial log. In the other log they show
        /// TelegramData with its first byte taken from RadioData when RadioData is not empty. All
        /// other telegrams log TelegramData.
        /// </summary>
        private static void AppendLogTele(StringBuilder sbTarget, bool input, ITelegram tele, bool serialLogging)
        {
            OMTeleLogFormater.AppendLogHeader(sbTarget, input, tele.SerialNumber.ToString());
            if (tele is ITelegramType0)
            {
                ITelegramType0 tmpTele = (ITelegramType0)tele;
                sbTarget.Append(tmpTele.TelegramNumber.ToString("X"));
                sbTarget.Append("|");
                sbTarget.Append(((byte)tmpTele.Instruction).ToString("X"));
                sbTarget.Append("|");
                var compressibleTelegram = tele as ICompressibleTelegram;
                if (tmpTele.Data.Sensitive)
                {
                    // Sensitive telegrams log a marker instead of their data; compressible ones
                    // also pass whether they are compressed.
                    if (compressibleTelegram != null)
                    {
                        OMTeleLogFormater.AppendLogDataSensitive(sbTarget, compressibleTelegram.IsCompressed);
                    }
                    else
                    {
                        OMTeleLogFormater.AppendLogDataSensitive(sbTarget, false);
                    }
                }
                else
                {
                    byte[] telegramdata = null;
                    if (input)
                    {
                        telegramdata = tmpTele.TelegramData;
                    }
                    else if (compressibleTelegram != null && compressibleTelegram.RadioData != null)
                    {
                        if (serialLogging)
                        {
                            telegramdata = compressibleTelegram.RadioData;
                        }
                        else
                        {
                            telegramdata = tmpTele.TelegramData;
                            if (compressibleTelegram.RadioData.Length > 0)
                            {
                                telegramdata[0] = compressibleTelegram.RadioData[0];
                            }
                        }
                    }
                    else
                    {
                        telegramdata = tmpTele.TelegramData;
                    }
                    OMTeleLogFormater.AppendLogData(sbTarget, telegramdata);
                }
            }
            else
            {
                // Shouldn't occur
                Debug.Assert(false, "Whats going on?");
                // Fallback for telegrams that are not type 0: it concatenates the raw bytes of
                // every data item. Debug.Assert fires only in debug builds.
                List<byte> telegramdata = new List<byte>(240);
                for (int i = 0; i < tele.Data.Count; i++)
                {
                    telegramdata.AddRange(tele.Data[i].RawData);
                }
                OMTeleLogFormater.AppendLogData(sbTarget, telegramdata);
            }
        }

        /// <summary>
        /// The Synchronized attribute locks this instance for the whole call, including Write.
        /// </summary>
        [MethodImpl(MethodImplOptions.Synchronized)]
        public void WriteReceivedTele(ITelegram tele)
        {
            if (_logFileEnabled)
            {
                StringBuilder sb = new StringBuilder(1024);
                ZalmetroTeleLogfileWriterImpl.AppendLogTele(sb, true, tele,_serialLogging);
                Write(sb.ToString());

            }
        }

        [MethodImpl(MethodImplOptions.Synchronized)]
        public void WriteSendTele(ITelegram tele)
        {
            if (this._logFileEnabled)
            {
                StringBuilder sb = new StringBuilder(1024);

                ZalmetroTeleLogfileWriterImpl.AppendLogTele(sb, false, tele, this._serialLogging);
                Write(sb.ToString());
            }
        }

        #region IDisposeable Members

        /// <summary>
        /// The subclasses shown do not override this, so Dispose leaves _logFileEnabled and the
        /// logger unchanged.
        /// </summary>
        public virtual void Dispose()
        {

        }

        #endregion

        #region IZalmetroTeleLogfileWriter Members

        public abstract void Write(string data);

        #endregion
    }

    internal class ZalmetroTeleLog : ZalmetroTeleLogfileWriterImpl
    {
        private static NLog.Logger _logger = NLog.LogManager.GetLogger("ZalmetroTeleLog");
        public ZalmetroTeleLog()
            : base(false)
        {
            // Writing is enabled immediately. base(false) makes this the non-serial log, so
            // outgoing compressible telegrams show TelegramData with RadioData's first byte.
            this._logFileEnabled = true;
        }

        #region ZalmetroTeleLogfileWriterImpl Members

        public override void Write(string data)
        {
            _logger.Info(data);
        }

        #endregion
    }

    internal class ZalmetroSerialTeleLog : ZalmetroTeleLogfileWriterImpl
    {
        private static NLog.Logger _serialLogger = NLog.LogManager.GetLogger("ZalmetroSerialTeleLog");
        public ZalmetroSerialTeleLog()
            : base(true)
        {
            // base(true) makes outgoing compressible telegrams that carry RadioData log that radio
            // payload instead of TelegramData.
            this._logFileEnabled = true;
        }

        #region ZalmetroTeleLogfileWriterImpl Members

        public override void Write(string data)
        {
            _serialLogger.Info(data);
        }

        #endregion
    }

}
