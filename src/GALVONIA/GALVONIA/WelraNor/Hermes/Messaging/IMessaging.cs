using System;

namespace GALVONIA.WelraNor.Hermes.Messaging
{
  public interface IMessaging
  {
    /// <summary>
    /// activates messaging on the terminal (receive message and send pre defined
    /// messages to the base)
    /// </summary>
    void EnableMessaging();

    /// <summary>
    /// send message to host
    /// only every 60 seconds a message is allowed to be sent
    /// </summary>
    /// <param name="from"></param>
    /// <param name="message"></param>
    [Obsolete("Use SendMessage(Message)")]
    void SendMessage(string from, string message);

    void SendMessage(Message message);

    /// <summary>
    /// a message was sent from the host and received by the terminal
    /// </summary>
    event EventHandler<ReceivedMessageEventArgs> ReceivedMessage;

    /// <summary>
    /// user has acknowledged/confirmed a message received from host
    /// </summary>
    event EventHandler<MessageAcknowledgedEventArgs> MessageAcknowledged;
  }
}
