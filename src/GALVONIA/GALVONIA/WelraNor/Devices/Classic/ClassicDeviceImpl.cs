using System;
using System.Threading;
using System.Windows.Forms;

using GALVONIA.WelraNor.ProtocolLayer;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic.Commands;


namespace GALVONIA.WelraNor.Devices.Classic
{
    /// <summary>
    /// Base class for all classic device types.
    /// This class implements the interface IDevice and therefore gives you access to high level functions when communicating 
    /// with classic devices such as PD1200.
    /// There are also interaces telling you something about the different commands you are allowed to send to classic devices.
    /// 
    /// <para>
    /// In general, every device implemtats the IDevice to give you access to the properties and to the status wich give you some information 
    /// about device. Furthermore this interface allows you to uspect for received telegrams.
    /// </para>
    /// 
    /// <para>
    /// All properties you access through the API are from the last received powron telegram! <br>
    /// Therefore you only get the previous information but not the actual one!. You could change some of the values on the device and you will 
    /// not be informed about that immeadetly! After you received a Powron message from the device (even if you did not request it) the properties
    /// will be on the actual values. So you never need to request something or something!
    /// </para>
    /// </summary>
    /// <use>
    /// The API interface you need to handle communication with galvonia devices is IXRANIXComm which handles all supported device types.
    /// </use>
    internal class ClassicDeviceImpl : DeviceImpl, IClassicDevice
    {
        #region private members

        protected IOMCommOut _output;
        protected IOMCommIn _input;

        private bool _autoTransmit = true;

        // within the powron command contains basic informations about the device and the currently connected external device like a printer or a depotdisplay..
        private PowerOnInstruction _powerOnData = null;
        #endregion
        #region constructor
        internal ClassicDeviceImpl(GALVONIADeviceType devType, int serialNumber, IOMCommOut output, IOMCommIn input, ITelegramType0 powerOnTele)
            : base(devType, serialNumber)
        {
            _output = output;
            _input = input;

            if (_input != null)
                _input.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_input_ReceivedTelegram);

            if (powerOnTele != null)
            {
                DecodePowerOnTele(powerOnTele);
            }
        }

        protected virtual Type0_Instruction GetDefaultInstruction()
        {
            return Type0_Instruction.ASCII_SCREEN_INSTR;
        }

        #endregion

        #region implementation of IClassicDevice

        public IDeviceOptions Options
        {
            get
            {
                if (_powerOnData == null)
                    return null;

                return _powerOnData.DeviceOptions;
            }
        }

        internal bool AutoTransmit
        {
            get
            {
                return _autoTransmit;
            }
            set
            {
                _autoTransmit = value;
            }
        }

        internal PowerOnInstruction PowerOnData
        {
            get { return _powerOnData; }
            set { _powerOnData = value; }
        }
        #endregion

        protected ITelegramType0 CreateTelegram(Type0_Instruction instr)
        {
            return ProtocolFactory.CreateTelegramType0(SerialNumber, instr);
        }

        protected ITelegramType0 CreateTelegram(byte instrAsValue)
        {
            return ProtocolFactory.CreateTelegramType0(SerialNumber, instrAsValue);
        }

        /// <summary>
        /// Transmits all comamnds within the CommandList ClassicDeviceImpl.CommandList. <br>
        /// You have to build you're commands as a list with the methodes of the device.
        /// </summary>
        /// <returns>true if command list is transmitted, false if not</returns>
        /// <use>
        /// use this functions to transmit commands to the device. This function belongs to the classic devices, therefore it 
        /// might be that the galvonia protocol does not need this function.
        /// this function must be used always. After transmitting call the function CancelResponse()!
        /// </use>
        public override bool Transmit()
        {
            lock (this)
            {
                byte INSTR = (byte)GetDefaultInstruction();

                if (_output == null)
                    throw new Exception("DeviceImpl._sendTarget has not to be null! Contact the Galvonia Support");

                if (Commands == null)
                {
                    _logger.Debug("DeviceImpl.Transmit: no commands --> Transmitt is ignored");
                    return false;
                }
                if (Commands.CommandList == null)
                {
                    _logger.Debug("DeviceImpl.Transmit: no commands --> Transmitt is ignored");
                    return false;
                }
                if (Commands.CommandList.Count == 0)
                {
                    _logger.Debug("DeviceImpl.Transmit: no data --> Transmitt is ignored");
                    return false;
                }
                return CreateAndSendTelegram(INSTR);
            }
        }

        private static NLog.Logger _logger = NLog.LogManager.GetLogger("GALVONIA.WelraNor.OMDeviceManagement.ClassicDeviceImpl");

        /// <summary>
        /// This methode transmits  a command list to the device additionally to the command we have added with the instruction.
        /// </summary>
        /// <param name="instrAsValue">the telegram instruction</param>
        /// <returns>true if the telegram is sent</returns>
        /// <use>
        /// This methode is used by the API, to prepare the commands we want to send to a device. This function is only used by the API what means that you never need this function! Even if you are PD1500 User!<br>
        /// - create command-list (via methodes)
        /// - create telegram with INSTR
        /// - add commandlist to telegram
        /// - send telegram.
        /// </use>
        public bool Transmit(byte instrAsValue)
        {
            lock (this)
            {
                return CreateAndSendTelegram(instrAsValue);
            }
        }

        private bool CreateAndSendTelegram(byte instrAsValue)
        {
            _logger.Debug(string.Format("CreateAndSendTelegram() instrAsValue=0x{0:X} thread={1}", instrAsValue, Thread.CurrentThread.Name));
            ITelegramType0 tele = CreateTelegram(instrAsValue);
            if (tele != null)
            {
                // Start macro command error with non 0 - 9 characters
                // For macro definition Telegrams: We need to put the length of the macro in the first Byte of the Data
                if (tele.Instruction == Type0_Instruction.MACRO_DEFINE && Commands.CommandList[0].RawDataLength == 1)
                {
                    // Determine the length of the macro
                    int maclen = Commands.CommandList.RawDataLength - 1;
                    if (maclen < 237)
                    {
                        // Add length Byte
                        ICommand cmd = ProtocolFactory.CreateCommand(new byte[] { (byte)maclen });

                        // Insert length Number to second Position
                        Commands.CommandList.Insert(1, cmd);
                    }
                    else
                    {
                        CancelResponse();
                        string err = "You are only allowed to build macros with a length of 236 bytes maximum. " +
                                        "Your macro had a length of " + maclen.ToString() +
                                        ". The macro definition has been completely ignored.";
                        _logger.Error(err);
                        throw new ArgumentOutOfRangeException("Macro length", err);
                    }
                }

                tele.Data = Commands.CommandList;
                Send(tele);
            }
            else
            {
                throw new Exception("Not able to create a new Telegram for the device type " + DeviceType.ToString() + " with instr " + instrAsValue.ToString() + ". Call your Galvonia Support!");
            }

            Commands.CommandList = null;

            return true;
        }

        /// <summary>
        /// This methode transmits  a command list to the device additionally to the command we have added with the instruction.
        /// </summary>
        /// <param name="instr">the telegram instruction</param>
        /// <returns>true if the telegram is sent</returns>
        /// <use>
        /// This methode is used by the API, to prepare the commands we want to send to a device. This function is only used by the API what means that you never need this function! Even if you are PD1500 User!<br>
        /// - create command-list (via methodes)
        /// - create telegram with INSTR
        /// - add commandlist to telegram
        /// - send telegram.
        /// </use>
        public virtual bool Transmit(Type0_Instruction instr)
        {
            return Transmit((byte)instr);
        }

        protected virtual void Send(ITelegramType0 type0Tele)
        {
            if (_output != null)
                _output.Send(type0Tele);
        }

        internal void ReProcessPowerOnTele(ITelegramType0 powerOnTele)
        {
            if (SerialNumber != powerOnTele.SerialNumber)
                throw new Exception("The devices serial number does not match the one of the powerOnTele!");

            ReceivedTelegramEventArgs evt = new ReceivedTelegramEventArgs(powerOnTele);
          
            _input_ReceivedTelegram(this, evt);
        }

        private void _input_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
        {
            if (e.Telegram.SerialNumber == SerialNumber) // device found
            {
                OnReceivedTelegram(e.Telegram);
            }
        }

        /// <summary>
        /// If there is a powrel telegram we handle these to be able to give properties access.
        /// </summary>
        /// <param name="telegram">the new received telegram</param>
        protected virtual void OnReceivedTelegram(ITelegram telegram)
        {
            if (telegram is ITelegramType0)
            {
                ITelegramType0 type0Tele = (ITelegramType0)telegram;               
                if (type0Tele.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR || type0Tele.Instruction == Type0_Instruction.RF_PRINTER_STATUS_INSTR)
                {
                    DecodePowerOnTele(type0Tele);
                }
            }

            if (ReceivedTelegram != null)
                ReceivedTelegram(this, new ReceivedTelegramEventArgs(telegram));

            // Try to send the next commmand 
            if (_autoTransmit)
                Transmit();
        }

        /// <summary>
        /// This methode has to be overridden if there are telegrams we want to handle automatically.
        /// The classic devices define a powrel telegram, to update the device properties.
        /// </summary>
        /// <param name="powerOnTele">the powrel telegram. We have to know what it contains</param>
        protected virtual void DecodePowerOnTele(ITelegramType0 powerOnTele)
        {
            if (powerOnTele.Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
            {
                if (powerOnTele.TelegramData.Length >= 2 &&
                    (powerOnTele.TelegramData.Length < 5 ||
                     powerOnTele.TelegramData.Length > 10))
                    SetVersion(new Version(powerOnTele.TelegramData[0], powerOnTele.TelegramData[1]));
            }
        }

        /// <summary>
        /// This methode deletes the list of command we have not sent yet.
        /// </summary>
        public void CancelResponse()
        {
            CommandsInterface.CommandList = ProtocolFactory.CreateCommandList();
        }

        public virtual void Dispose()
        {
            if (_input != null)
                _input.ReceivedTelegram -= new EventHandler<ReceivedTelegramEventArgs>(_input_ReceivedTelegram);

            CancelResponse();
        }

        internal void SendInternal(ITelegramType0 telegram)
        {
            Send(telegram);
        }

        public override bool IsEmulation
        {
            get
            {
                return false;
            }
        }

        public event EventHandler<ReceivedTelegramEventArgs> ReceivedTelegram;
    }
}
