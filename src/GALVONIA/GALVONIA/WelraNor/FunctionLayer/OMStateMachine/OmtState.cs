/*
 * Base for OMT device states. It narrows the inherited Device and Commands to the OMT interfaces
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
    internal abstract class OmtState : OMStateImpl
    {
        #region Constructor
        public OmtState()
            : base()
        { }
        #endregion

        #region Device
        protected new IOmt Device
        {
            get
            {
                return base.Device as IOmt;
            }
        }
        #endregion

        #region Commands
        protected new IOmtCommands Commands
        {
            get
            {
                return base.Commands as IOmtCommands;
            }
        }
        #endregion
    }
}
