using System;
using System.Collections.Generic;

using GALVONIA.WelraNor.Hermes.Commands;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Forms;
using NLog;

namespace GALVONIA.WelraNor.Hermes
{
    /// <summary>
    /// This class provides the basic functionallity to handle a service. <br />
    /// The following parts of a service can be implemented in here: <br />
    /// &#160;     <br />
    /// - Handling of the TargetDevice <br />
    /// - Gathering of the service type <br />
    /// - Adding of commands. <br />
    /// &#160;    <br />
    /// To support multiple targets a service must not use the target device, but should <br />
    /// buffer the target differently!  <br />
    /// This class is abstract. Please use clases like frontend to create a service.
    /// </summary>
    internal abstract class ServiceBase : IHermesService
    {
        private HermesService _service;
        private IHermesDevice _target;

        /// <summary>
        /// Constructor of ServiceBase class. <br />
        /// must be called AFTER the target was set!
        /// </summary>
        /// <param name="target"></param>
        /// <param name="serviceType"></param>
        internal ServiceBase(IHermesDevice target, HermesService serviceType)
        {
            _target = target;
            _service = serviceType;
        }

        /// <summary>
        /// Constructor of ServiceBase class. 
        /// can be used to create a service and bypass the target device concept
        /// </summary>
        /// <param name="serviceType"></param>
        internal ServiceBase(HermesService serviceType)
        {
            _service = serviceType;
        }


        /// <summary>
        /// Gathers the Type of the service.
        /// </summary>
        public HermesService ServiceType
        {
            get { return _service; }
        }

        /// <summary>
        /// This Function returns the device to which this service is attached to.
        /// </summary>
        public IHermesDevice Device
        {
            get { return _target; }
        }

        /// <summary>
        /// This function returns an ICommands builder which created ICommandBlocks
        /// in the context of the used service.
        /// </summary>
        public virtual IHermes Commands
        {
            get
            {
                return Device.Commands;
            }
        }

        /// <summary>
        /// Event that is fired when data with the service type was sent by the 
        /// connected hermes device.
        /// </summary>
        public event EventHandler<ReceivedCommandBlockEventArgs> ReceivedCommandBlock;

        /// <summary>
        /// Checks weather data belongs to a answer from the hermes device.
        /// If so, fires ReceivedCommandblocked event and returns true.
        /// otherwise returns false.
        /// </summary>
        /// <param name="commandBlock"></param>
        /// <returns></returns>
        public bool DecodeReceivedComandBlock(RawCommandBlock commandBlock)
        {
            if (commandBlock.ServiceId == (int)ServiceType)
            {
                ICommandBlock block = new CommandBlock(commandBlock);
                ReceivedCommandBlock?.Invoke(this, new ReceivedCommandBlockEventArgs(block));
                return true; //Command block is a answer.
            }
            return false;
        }

        /// <summary>
        /// Inserts a command in the command buffer of the TargetDevice.
        /// This command will be send with the next send command.
        /// NOTE: ID will be set to 0, and Service type will be set to the Service type of this service.
        /// </summary>
        protected void AddCommand(ICommand cmd)
        {
            Commands.AddCMDBlock((int)_service, 0, cmd.Sensitive, cmd);
        }

        protected void AddCommand(IList<byte> data)
        {
            AddCommand(GALVONIA.WelraNor.ProtocolLayer.ProtocolFactory.CreateCommand(data));
        }
        public virtual void Dispose()
        {
            ReceivedCommandBlock = null;
        }
    }
}
