/*
 * Drives the state machine of one classic device from the telegrams that device raises. Each
 * telegram either restarts the machine or is handed to the current state. A restart builds a fresh
 * initial state through the supplied delegate, makes it current, and feeds it the triggering
 * telegram. The first state change after a restart cancels the device's pending response. Every
 * state entered is given the target device before it becomes current.
 */
using System;
using GALVONIA.State.GenericStateMachine;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Devices.Classic;
using GALVONIA.WelraNor.Devices;

namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
    #region Class: OMDeviceAppContextImpl
    // Class that implements the functionality of an application context
    // for the states of a classic device.
    internal class OMDeviceAppContextImpl : GenericStateContext, IDisposable
    {
        #region Private fields
        /// <summary>
        /// This is the device whose telegrams drive the context and which is assigned to every
        /// state entered; Dispose clears it.
        /// </summary>
        private IClassicDevice _targetDevice;
        /// <summary>
        /// Called on every restart to produce a new initial state for this device and context.
        /// </summary>
        private BuildInitialStateDelegate _initialStateBuilder;
        /// <summary>
        /// Set when Restart begins a transition and cleared only in OnStateLeft.
        /// </summary>
        private bool _restartInProgress;
        #endregion

        #region Constructor
        // Constructor, takes the builder of the initial state and the target device.
        public OMDeviceAppContextImpl(BuildInitialStateDelegate initialStateBuilder,IClassicDevice device)
		{
			// Both arguments are required: the builder is used on every restart and the device is
			// subscribed to immediately below.
			System.Diagnostics.Trace.Assert(initialStateBuilder != null);
			System.Diagnostics.Trace.Assert(device != null);

			InitialStateBuilder = initialStateBuilder;
			_targetDevice = device;

			// Every telegram the device raises goes into ProcessReceivedTelegram until Dispose
			// removes this subscription.
			_targetDevice.ReceivedTelegram += new EventHandler<ReceivedTelegramEventArgs>(_targetDevice_ReceivedTelegram);
		}
		#endregion

		public BuildInitialStateDelegate InitialStateBuilder
		{
			get { return _initialStateBuilder; }
			set { _initialStateBuilder = value; }
		}
		
		private void _targetDevice_ReceivedTelegram(object sender, ReceivedTelegramEventArgs e)
		{
			ProcessReceivedTelegram(e.Telegram);
		}

        public bool IsRestartInProgress
        {
            get
            {
                return _restartInProgress;
            }
        }

		/// <summary>
		/// Moves to a freshly built initial state and then gives it the triggering telegram, so the
		/// new state sees that telegram as its first input. If the builder returns null, nothing
		/// changes and the telegram is dropped.
		/// </summary>
		protected void Restart(ITelegram powerOnTele)
		{
			IState newState = InitialStateBuilder(_targetDevice, this);

			if (newState != null)
			{
				// The flag is set before the transition so that OnStateLeft, when a state is left,
				// knows a restart caused it.
				_restartInProgress = true;

				ExecuteTransition(newState);

				// The state now current receives the telegram; a current state that is not an
				// IOMState throws here.
				IOMState curState = _curState as IOMState;
				if (curState == null)
				{
					throw new Exception("Internal ERROR: Only state from type IOMState are allowed.");
				}

				curState.ProcessReceivedTelegram(powerOnTele);
			}
			return;
		}

		/// <summary>
		/// Cancels the device's outstanding response once per restart; clearing the flag means
		/// later state changes leave responses alone.
		/// </summary>
		protected override void OnStateLeft(IState oldState, IState nextState)
		{
			if (_restartInProgress)
			{
				_targetDevice.CancelResponse();
				_restartInProgress = false;
			}
		}

		// Update and advance state as requested by newState
		public override void ExecuteTransition(IState newState)
		{
			// A null state is ignored. Any other state must implement IOMState and receives the
			// target device before the base transition runs, so its Device is already set when it
			// becomes current.
			if (newState != null)
			{
				IOMState newOMState = newState as IOMState;
				if (newOMState != null)
				{
					newOMState.Device = _targetDevice;
					base.ExecuteTransition(newState);
				}
				else
				{
					throw new ArgumentException("newState must be of type IOMState!");
				}
			}
			return;
		}
		#region ProcessReceivedTelegram
		/// <summary>
		/// Routes each device telegram. With no current state, the telegram restarts the machine. A
		/// type-0 telegram whose instruction marks a fresh start for this device kind also restarts
		/// it. Everything else goes to the current state.
		/// </summary>
		private void ProcessReceivedTelegram(ITelegram tele)
		{
            if (_curState != null)
            {
                IOMState curState = _curState as IOMState;
                if (curState == null)
                {
                    throw new Exception("Internal ERROR: Only state from type IOMState are allowed.");
                }

                // For example, a ROUTER device receiving a type-0 HOST_LOGIN_INSTR restarts, but
                // the same device receiving GALVONIA_POWER_ON_INSTR falls through to the current
                // state; a LEO device behaves the other way round.
                if (tele is ITelegramType0)
                {
                    switch (_targetDevice.DeviceType)
                    {
                        case GALVONIADeviceType.LEO:
                        case GALVONIADeviceType.LEO_2:
                        case GALVONIADeviceType.MAX:
                        case GALVONIADeviceType.DON:
                        case GALVONIADeviceType.HERMES:
                        case GALVONIADeviceType.SOL:
                        case GALVONIADeviceType.OMT:
                            if (((ITelegramType0)tele).Instruction == Type0_Instruction.GALVONIA_POWER_ON_INSTR)
                            {
                                Restart(tele);
                                return;
                            }
                            break;
                        case GALVONIADeviceType.ROUTER:
                        case GALVONIADeviceType.ROUTER_LIGHT:
                        case GALVONIADeviceType.ROUTER_OMT:
                            if (((ITelegramType0)tele).Instruction == Type0_Instruction.HOST_LOGIN_INSTR)
                            {
                                Restart(tele);
                                return;
                            }
                            break;
                        // Other device types never restart because of a type-0 telegram.
                        default:
                            break;
                    }
                }

                if (_curState == null)
                {
                    Restart(tele);
                    return;
                }
                else
                {
                    curState.ProcessReceivedTelegram(tele);
                    return;
                }
            }
            else
            {
                // When there is no state yet, the first telegram builds the initial state and is
                // then delivered to it.
                Restart(tele);
                return;
            }
		}
		#endregion

        #region IDisposable Member

        public void Dispose()
        {
            // A new delegate for the same method and target compares equal, so this removes the
            // handler added in the constructor.
            _targetDevice.ReceivedTelegram -= new EventHandler<ReceivedTelegramEventArgs>(_targetDevice_ReceivedTelegram);
            _targetDevice = null;
        }

        #endregion
    }
    #endregion
}
