/*
 * Base for DON device states. It re-exposes the inherited Device and Commands under the
 * DON-specific interfaces using as-casts, so a device or command set of another type yields null
 * instead of an exception.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.RalraRia;
using NLog;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
    internal abstract class DonState : OMStateImpl
    {
        #region Constructor
        public DonState(): base()
        { }
        #endregion

        #region Device
        protected new IDon Device
        {
            get
            {
                return base.Device as IDon;
            }
        }
        #endregion

        #region Commands
        protected new IDonCommands Commands
        {
            get
            {
                return base.Commands as IDonCommands;
            }
        }
        #endregion
    }
}
