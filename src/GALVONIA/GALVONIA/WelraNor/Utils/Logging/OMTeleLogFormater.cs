/*
 * Builds telegram log lines in a StringBuilder from pieces: a direction arrow, a local timestamp,
 * a name in " |--name--|" brackets, and the data bytes. AppendLogHeader and AppendLog chain these
 * pieces in that order. The sensitive overload of AppendLogData prints a placeholder instead of
 * the bytes.
 */
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Text;
using GALVONIA.WelraNor.Utils;
using NLog;

namespace GALVONIA.WelraNor.Utils.Logging
{
    abstract class OMTeleLogFormater
    {
        static internal void AppendLogDirection(StringBuilder sbTarget, bool input)
        {

            if (input)
            {
                sbTarget.Append("---> ");
            }
            else
            {
                sbTarget.Append("<--- ");
            }
        }

        /// <summary>
        /// Synchronized on a static method locks on the type, so concurrent callers format the time
        /// one at a time. The format gives the abbreviated weekday and month, the day, 24-hour time
        /// and milliseconds.
        /// </summary>
        [MethodImpl(MethodImplOptions.Synchronized)]
        static internal void AppendLogTime(StringBuilder sbTarget)
        {
            DateTime now = new DateTime(DateTime.Now.Ticks);
            sbTarget.Append(now.ToString("ddd MMM dd HH':'mm':'ss'.'fff"));
        }

        static internal void AppendLogName(StringBuilder sbTarget, string name)
        {
            sbTarget.Append(" |--");
            sbTarget.Append(name);
            sbTarget.Append("--|");
        }

        /// <summary>
        /// Each byte is printed in uppercase hex without zero padding and followed by "|", so {
        /// 0x0A, 0xFF } gives "A|FF|". Null data appends nothing.
        /// </summary>
        static internal void AppendLogData(StringBuilder sbTarget, IList<byte> data)
        {
            if (data == null)
            {
                return;
            }
            for (int i = 0; i < data.Count; ++i)
            {
                sbTarget.Append(data[i].ToString("X"));
                sbTarget.Append("|");
            }
        }
        
        /// <summary>
        /// When isSensitive is true the bytes are never printed; isCompressed only adds a word to
        /// the placeholder.
        /// </summary>
        static internal void AppendLogData(StringBuilder sbTarget, IList<byte> data, bool isSensitive, bool isCompressed)
        {
            if (isSensitive)
            {
                AppendLogDataSensitive(sbTarget, isCompressed);
            }
            else
            {
                AppendLogData(sbTarget, data);
            }            
        }

        static internal void AppendLogDataSensitive(StringBuilder sbTarget, bool compressed)
        {
            sbTarget.Append("Sensitive data");
            if (compressed)
            {
                sbTarget.Append(" compressed");
            }

        }

        static internal void AppendLogHeader(StringBuilder sbTarget, bool input, string name)
        {
            AppendLogDirection(sbTarget, input);
            AppendLogTime(sbTarget);
            AppendLogName(sbTarget, name);
        }
        
        static internal void AppendLog(StringBuilder sbTarget, bool input, string name, IList<byte> data)
        {
            AppendLogHeader(sbTarget, input, name);
            AppendLogData(sbTarget, data);
        }


    };
}
