using System.Text;
using GALVONIA.WelraNor.Devices.Hermes;
using GALVONIA.WelraNor.Hermes.Commands;
using System;
using GALVONIA.WelraNor.Hermes.Maintenance;
using GALVONIA.WelraNor.Hermes.Data;
using NLog;
using System.Collections.Generic;

namespace GALVONIA.WelraNor.Hermes.Messaging
{
    #region Message
    /// <summary>
    /// Encapsulates the data and flags of a message.
    /// </summary>
    public class Message
    {
        private GALVONIA.WelraNor.Devices.Hermes.HermesDevice _device;
        private string _text;
        private string _from;
        private object _tag;
        private bool _confirm;
        private bool _attached;
        /// <summary>
        /// Gets or sets a tag optionally used by the user of the API
        /// </summary>
        public object Tag
        {
            get { return _tag; }
            set { _tag = value; }
        }

        /// <summary>
        /// Gets or sets the senders address
        /// </summary>
        public string From
        {
            get { return _from; }
            set { _from = value; }
        }
        
        /// <summary>
        /// Gets or sets the message's text
        /// </summary>
        public string Text
        {
            get { return _text; }
            set { _text = value; }
        }

        /// <summary>
        /// Gets or sets a bool flag indicating whether the receiver of the message is asked to return a confirmation.
        /// </summary>
        public bool Confirm
        {
             get { return _confirm; }
             set { _confirm = value; }
        }

        /// <summary>
        /// A message ID for identification.
        /// </summary>
        private int _id = -1;

        /// <summary>
        /// Creates a new message
        /// </summary>
        /// <param name="from">A string with maximum 8 chars identifying the sender</param>
        /// <param name="text">The message text</param>
        /// <param name="confirm">Indicates if the receiver of the message is asked to return a confirmation.</param>
        public Message(string from, string text, bool confirm)
        {
            _text = text;
            _from = from;
            _confirm = confirm;
        }

        /// <summary>
        /// Creates a new message, but does not set any addresses or the message's text
        /// </summary>
        public Message() : this(String.Empty, String.Empty){ }

        /// <summary>
        /// Creates a new message that does not request a confirmation.
        /// </summary>
        /// <param name="from">A string with maximum 8 chars identifying the sender</param>
        /// <param name="text">The message text</param>
        public Message(string from, string text) : this(from, text, false) { }

        /// <summary>
        /// Attaches the message to a device and registers with it.
        /// Used internally only.
        /// </summary>
        /// <param name="device">the target device</param>
        /// <param name="id">ID of the message - - <c>-1</c> if no confirmation
        /// is expected</param>
        internal void AttachToDevice( GALVONIA.WelraNor.Devices.Hermes.HermesDevice device, int id )
        {
            if ( _device != null || _attached )
            {
                throw new InvalidOperationException("The message is already attached to a device. Each instance may only be sent once.");
            }
            _device = device;
            _id = id;
            _attached = true;
        }

        /// <summary>
        /// Detaches the message from its current device.
        /// </summary>
        internal void Detach()
        {
            _device = null;
            _id = -1;
        }
    }
    #endregion

    #region MessageAknowledgedEventArgs
    /// <summary>
    /// Contains all arguments for the MessageAcknowledged event of the messaging servive.
    /// </summary>
    public class MessageAcknowledgedEventArgs : EventArgs
    {
        private readonly Message _message;

        /// <summary>
        /// Gets the message the event refers to.
        /// </summary>
        public Message Message
        {
            get { return _message; }
        }

        /// <summary>
        /// Creates a new MessageAcknowledgedEventArgs object.
        /// </summary>
        /// <param name="message"></param>
        public MessageAcknowledgedEventArgs(Message message)
        {
            _message = message;
        }
    }
    #endregion

    #region MessageConfirmedByDeviceEventArgs
    /// <summary>
    /// Arguments for the MessageConfirmedByDeviceEvent
    /// 600/800
    /// </summary>
    internal class MessageConfirmedByDeviceEventArgs : EventArgs
    {
        private readonly ushort _id;
        private readonly IHermesDevice _sender;

        /// <summary>
        /// The unique id of the message
        /// </summary>
        public ushort Id
        {
            get { return _id; }
        }
        /// <summary>
        /// The Hermes Device that sent the message
        /// </summary>
        public IHermesDevice Sender
        {
            get { return _sender; }
        }

        /// <summary>
        /// Creates a new instance of MessageConfirmedByDeviceEventArgs.
        /// </summary>
        /// <param name="id">ID of the message being confirmed.</param>
        public MessageConfirmedByDeviceEventArgs(IHermesDevice sender, ushort id)
        {
            _sender = sender;
            _id = id;
        }

    }
    #endregion

    #region ReceivedMessageEventArgs
    /// <summary>
    /// Contains all arguments for the ReceivedMessage event of the messaging service.
    /// </summary>
    public class ReceivedMessageEventArgs : EventArgs
    {
        private readonly IHermesDevice _sender;
        private readonly string _message;

        /// <summary>
        /// The received message text
        /// </summary>
        public string Message
        {
            get { return _message; }
        }

        /// <summary>
        /// The Hermes Device that sent the message
        /// </summary>
        public IHermesDevice Sender
        {
            get { return _sender; }
        }

        /// <summary>
        /// Creates a new instance of ReceivedMessageEventArgs.
        /// </summary>
        /// <param name="sender">The device that sent the message.</param>
        /// <param name="message">The received message text.</param>
        public ReceivedMessageEventArgs(IHermesDevice sender, string message)
        {
            _sender = sender;
            _message = message;
        }
    }
    #endregion

    #region MessagingImpl (Messaging Service)
    /// <summary>
    /// Implementation of the messaging service
    /// </summary>
    internal class MessagingImpl : IMessaging
    {
        private static Logger _logger = LogManager.GetLogger(typeof(MessagingImpl).ToString());
        #region Data Members

        /// <summary>
        /// Maximum size of a message text in bytes (UTF-8 encoded)
        /// </summary>
        private const int MSGCHARLIMIT = 229;

        /// <summary>
        /// Highest message ID; IDs wrap around after it
        /// </summary>
        private const int MAX_MESSAGE_ID = 0xFFFF;

        private GALVONIA.WelraNor.Devices.Hermes.HermesDevice _device;

        private bool _isDisposed;

        /// <summary>
        /// Delegate to asynchronously send (ship 600/800) messages.
        /// </summary>
        /// <param name="address"></param>
        /// <param name="message"></param>
        private delegate void SendMessageDelegate(string address, string message);

        private delegate void SendMessageExDelegate(Message message);

        /// <summary>
        /// Next message ID that can be attached to a confirmed message
        /// </summary>
        private int _nextId;

        /// <summary>
        /// Message ID -> Message mapping
        /// </summary>
        private Dictionary<int, Message> _messageMap = new Dictionary<int, Message>();
        #endregion

        #region Construction and selfdestruction

        /// <summary>
        /// Creates a instance of the messaging impl. for a specific hermes device
        /// </summary>
        /// <param name="device"></param>
        internal MessagingImpl(GALVONIA.WelraNor.Devices.Hermes.HermesDevice device)
        {
            _logger.Info("MessagingImpl Create - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);

            _device = device;
            _device.Maintenance.MessageReceived += new EventHandler<GALVONIA.WelraNor.Hermes.Maintenance.ReceivedMessageEventArgs>(Maintenance_MessageReceived);
            _device.Maintenance.MessageConfirmedByDevice += new EventHandler<GALVONIA.WelraNor.Hermes.Maintenance.MessageConfirmedByDeviceEventArgs>(Maintenance_MessageConfirmedByDevice);


        }
        #endregion

        #region event propagation from DeviceService's implementations

        /// <summary>
        /// Registered with the maintenance service of the hermes device.
        /// Called when a message event is received from the maintenance service.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void Maintenance_MessageReceived(object sender, GALVONIA.WelraNor.Hermes.Maintenance.ReceivedMessageEventArgs e)
        {
            if (ReceivedMessage != null)
            {
                using (EventLogger.EventScope( "Messaging", "ReceivedMessage"))
                {
                    ReceivedMessage(this, new ReceivedMessageEventArgs(_device,e.Message));
                }
            }
        }

        /// <summary>
        /// Registered with the maintenance service of the hermes device,
        /// called when  a confirmed message is confirmed by the device
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void Maintenance_MessageConfirmedByDevice(object sender, GALVONIA.WelraNor.Hermes.Maintenance.MessageConfirmedByDeviceEventArgs e)
        {
            Message message;
            if ( _messageMap.TryGetValue(e.Id, out message) && _messageMap.Remove(e.Id) && MessageAcknowledged != null )
            {
                message.Detach();
                using (EventLogger.EventScope( "Messaging", "MessageAcknowledge"))
                {
                    MessageAcknowledged(this, new MessageAcknowledgedEventArgs(message));
                }
            }
        }
       
        #endregion

        #region IMessaging Members

        #region events

        /// <summary>
        /// Occurrs when the device received a text message.
        /// </summary>
        public event EventHandler<ReceivedMessageEventArgs> ReceivedMessage;

        /// <summary>
        /// Occurrs when a message sent with the Confirm flag is acknowledged
        /// </summary>
        public event EventHandler<MessageAcknowledgedEventArgs> MessageAcknowledged;
        #endregion

        #region Sending messages
        /// <summary>
        /// Sends a short text message synchronously to the device
        /// </summary>
        /// <param name="address">The source address</param>
        /// <param name="message">The message to send to the device</param>
        private void SendMessageInternal(string address, string message)
        {
            _device.Maintenance.SendMessage(address, message);
        }
        #endregion
        #endregion

        #region Shutdown
        /// <summary>
        /// Called when the service is being closed.
        /// </summary>
        internal void Dispose()
        {
            _logger.Info("Dispose start - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);

            _device.Maintenance.MessageReceived -= new EventHandler<GALVONIA.WelraNor.Hermes.Maintenance.ReceivedMessageEventArgs>(Maintenance_MessageReceived);
            _device.Maintenance.MessageConfirmedByDevice -= new EventHandler<GALVONIA.WelraNor.Hermes.Maintenance.MessageConfirmedByDeviceEventArgs>(Maintenance_MessageConfirmedByDevice);
            _isDisposed = true;

            // detach all pending messages from device
            foreach (Message message in _messageMap.Values)
            {
                message.Detach();
            }
            _logger.Info("Dispose end - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
        }
        #endregion

        #region IMessaging Members


        public void EnableMessaging()
        {
            _logger.Debug("EnableMessaging" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
            if (_isDisposed)
            {
                _logger.Fatal("EnableMessaging() not possible because object was disposed - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
                throw new ObjectDisposedException(GetType().Name);
            }
            _device.Maintenance.EnableMessaging(); 
        }

        [Obsolete("Use SendMessage(Message)")]
        public void SendMessage  (string address, string message) 
        {
            if (_isDisposed)
            {
                _logger.Fatal("SendMessage(string,string) not possible because object was disposed - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
                throw new ObjectDisposedException(GetType().Name);
            }
            if (Encoding.UTF8.GetByteCount(message) > MSGCHARLIMIT)
            {
                throw new System.InvalidOperationException(string.Format("The size of the message must not exceed {0} bytes, but the passed message needs {1} bytes", MSGCHARLIMIT, Encoding.UTF8.GetByteCount(message)));
            }
            _device.BeginInvoke( new SendMessageDelegate(this.SendMessageInternal) , new object[]{address,message});
        }

        public void SendMessage  (Message message) 
        {
            if (_isDisposed)
            {
                _logger.Fatal("SendMessage(Message) not possible because object was disposed - callingThread=" + System.Threading.Thread.CurrentThread.ManagedThreadId + "/" + System.Threading.Thread.CurrentThread.Name);
                throw new ObjectDisposedException(GetType().Name);
            }
            if (Encoding.UTF8.GetByteCount(message.Text) > MSGCHARLIMIT)
            {
                throw new System.InvalidOperationException(string.Format("The size of the message must not exceed {0} bytes, but the passed message needs {1} bytes", MSGCHARLIMIT, Encoding.UTF8.GetByteCount(message.Text)));
            }

            _device.BeginInvoke(new SendMessageExDelegate(this.SendMessageExInternal), new object[] { message });
        }
        #endregion

        #region helpers
        private void SendMessageExInternal(Message message)
        {
            int id = this.AttachMessage( message );
            if ( id > -1 )
            {
                // message requests a confirm
                _device.Maintenance.SendMessage((ushort)id,message.From, message.Text);
            }
            else
            {
                // no confirm needed
                _device.Maintenance.SendMessage(message.From, message.Text);
            }
        }

        private int AttachMessage(Message message)
        {
            if ( _messageMap.Count > MAX_MESSAGE_ID  )
            {
                throw new InvalidOperationException("To many messages waitong for acknowledge");
            }
            int id = -1; // no id, confirm not requested

            if ( message.Confirm )
            {
                while( _messageMap.ContainsKey(_nextId))
                {
                    _nextId++;
                    _nextId &= MAX_MESSAGE_ID; 
                }
                _messageMap[_nextId] = message;
                id = _nextId;
            }
            try
            {
                message.AttachToDevice( _device, id );
                _nextId++;
                _nextId &= MAX_MESSAGE_ID;
            }
            catch (Exception )
            {
                if (id > -1)
                {
                    _messageMap.Remove(id);
                }
                throw;
            }
            return id;
        }
        #endregion
    }
    #endregion
}
