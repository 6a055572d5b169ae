using System;
using System.Text;
using GALVONIA.WelraNor.ProtocolLayer;
using NLog;

namespace GALVONIA.WelraNor.RalraRia.Classic
{
    /// <summary>
    /// An implementation for a command that prints given text
    /// </summary>
    class PrintText : CommandImpl
    {
        static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.RalraRia.Classic.PrintText");

        /// <summary>
        /// Initializes a new instance of the <see cref="PrintText"/> class.
        /// </summary>
        public PrintText() : base() { }

        /// <summary>
        /// Initializes a new instance of the <see cref="PrintText"/> class.
        /// </summary>
        /// <param name="text">The text to print.</param>
        public PrintText(string text)
            : base()
        {
            if (text.Length > 237)
            {
                string msg = "The maximum text length is 237 character. Your text have a length of " + text.Length.ToString() + " character.";
                _logger.Error(msg);
                throw new ArgumentOutOfRangeException("Text length", msg);
            }

            RawData = Encoding.Default.GetBytes(text);
        }

        /// <summary>
        /// Initializes a new instance of the <see cref="PrintText"/> class.
        /// </summary>
        /// <param name="text">The text.</param>
        /// <param name="encoding">The encoding.</param>
        public PrintText(string text, Encoding encoding)
            : base()
        {
            if (text.Length > 237)
            {
                string msg = "The maximum text length is 237 character. Your text have a length of " + text.Length.ToString() + " character.";
                _logger.Error(msg);
                throw new ArgumentOutOfRangeException("Text length", msg);
            }

            RawData = encoding.GetBytes(text);
        }
    }
}
