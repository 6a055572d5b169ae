/*
 * Base for LEO_2 device states. It narrows the inherited Device and Commands to the LEO_2
 * interfaces with as-casts, so a mismatched type yields null. Unlike the other device bases, it
 * also lets Device be set, and it logs construction and each property access at debug level.
 */
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Devices;
using GALVONIA.WelraNor.RalraRia.Classic;
using GALVONIA.WelraNor.RalraRia;
using NLog;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
    internal abstract class Leo2State : OMStateImpl
    {
        #region Private fields
        /// <summary>
        /// This is shared by all instances and is named by the given string rather than by this
        /// class's type.
        /// </summary>
        private static Logger _logger = LogManager.GetLogger("GALVONIA.WelraNor.FunctionLayer.OMStateMachine.LEO2OMStateImpl");	// Instance of the logger interface
        #endregion

        #region Constructor
        public Leo2State() : base()
        {
            _logger.Debug("LEO2OMStateImpl.LEO2OMStateImpl");
        }
        #endregion

        #region Device
        protected new ILeo2 Device
        {
            get
            {
                _logger.Debug("LEO2OMStateImpl.Device get");
                return base.Device as ILeo2;
            }
            set
            {
                _logger.Debug("LEO2OMStateImpl.Device set");
                // The value is stored through the base property, so this narrowed view and the
                // base Device read the same field.
                base.Device = value;
            }
        }
        #endregion

        #region Commands
        protected new ILeo2Commands Commands
        {
            get
            {
                _logger.Debug("LEO2OMStateImpl.Commands get");
                return base.Commands as ILeo2Commands;
            }
        }
        #endregion
    }
}
