using System;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Diagnostics
{
    internal interface IDiagnostics: IHermesService, IDisposable
    {
        /// <summary>
        /// Sends and ECHO_REQUEST Message to the Hermes device. <see cref="EchoReplyReceived"/>
        /// will be raised, if the Hermes device answers with an ECHO_REPLY Message.
        /// </summary>
        /// <param name="data">Data to send in the ECHO_REQEST Message</param>
        void Ping(IList<byte> data);

        event EventHandler<EchoReplyReceivedEventArgs> EchoReplyReceived;
    }
}
