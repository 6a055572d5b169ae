/*
 * Base for LEO device states. It narrows the inherited Device and Commands to the LEO interfaces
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
    internal abstract class LeoState : OMStateImpl
    {
        #region Constructor
        public LeoState()
            : base()
        { }
        #endregion

        #region Device
        protected new ILeo Device
        {
            get
            {
                return base.Device as ILeo;
            }
        }
        #endregion

        #region Commands
        protected new ILeoCommands Commands
        {
            get
            {
                return base.Commands as ILeoCommands;
            }
        }
        #endregion
    }
}
