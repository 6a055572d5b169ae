/*
 * Event data that wraps an exception together with an error message and an optional source object.
 * Every constructor funnels into Init, which fills in defaults, and ToString joins the message
 * with the exception's own message chain.
 */
using System;
using System.Text;

namespace GALVONIA.WelraNor.Utils
{
    class ErrorProviderEventArgs : EventArgs
    {
        public ErrorProviderEventArgs(Exception exception)
        {
            Init(exception, "", null);
        }

        //We don't want this constructor to be used from outtside
        internal ErrorProviderEventArgs(object source, Exception exception)
        {
            Init(exception, "", source);
        }

        public ErrorProviderEventArgs(Exception exception, String ErrorMessage)
        {
            Init(exception, ErrorMessage, null);
        }

        /// <summary>
        /// A null exception is replaced by a plain Exception. An empty message is taken from the
        /// exception, while a null message stays null, so the field's initial "none" never survives
        /// construction.
        /// </summary>
        void Init(Exception exception, String ErrorMessage, object source)
        {
            if (exception == null)
                exception = new Exception();
            _ex = exception;
            if (ErrorMessage != null && ErrorMessage.Length == 0)
                _errorMessage = exception.Message;
            else
                _errorMessage = ErrorMessage;
            
            Source = source;
        }

        //sender will never be a reference to an ErrorProvider. Instead it will
        //reference the source of the underlying error.
        public object Source { get; private set; }
        public String ErrorMessage { get { return _errorMessage; } }
        public Exception Exception { get { return _ex; } }

        /// <summary>
        /// Produces "Error: &lt;ErrorMessage&gt;|&lt;exception message&gt;", plus "|&lt;inner
        /// message&gt;" when an inner exception exists; only one level of inner exception is
        /// included.
        /// </summary>
        public override string ToString()
        {
            StringBuilder sb = new StringBuilder();
            sb.Append("Error: ");
            sb.Append(ErrorMessage);
            sb.Append('|');
            sb.Append(Exception.Message);

            if (Exception.InnerException != null)
            {
                sb.Append('|');
                sb.Append(Exception.InnerException.Message);
            }
            return sb.ToString();
        }

        private Exception _ex;
        private String _errorMessage = "none";
    }
}
