/*
 * Base for MAX device states. It narrows the inherited Device and Commands to the MAX interfaces
 * with as-casts, so a device or command set of another type gives null rather than throwing.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.RalraRia;
using NLog;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
    internal abstract class MaxState : OMStateImpl
    {
        #region Constructor
        public MaxState() : base()
        { }
        #endregion

        #region Device
        protected new IMax Device
        {
            get
            {
                return base.Device as IMax;
            }
        }
        #endregion

        #region Commands
        protected new IMaxCommands Commands
        {
            get
            {
                return base.Commands as IMaxCommands;
            }
        }
        #endregion
    }
}
