/*
 * Declares a per-device store of named states, a settable power-on state and named data. Also
 * declares a delegate that builds an initial state from a device and a context.
 */
namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
	using System;
	using System.Collections.Generic;

	using GALVONIA.WelraNor.Devices.Classic;
	using GALVONIA.WelraNor.FunctionLayer.OMStateMachine.States;
	using GALVONIA.WelraNor.RalraRia.Classic;

	using GALVONIA.WelraNor.Utils;

	using GALVONIA.State;
	using GALVONIA.State.GenericStateMachine;
	using GALVONIA.WelraNor.Devices;

	internal interface	IDeviceDataRepository
	{
		IDictionary<String,IOMState>	States
		{
			get;
		}

		IOMState						PowerOn
		{ get; set; }

		/// <summary>
		/// Values are typed Object, so readers must cast them, and a wrong cast throws at run time.
		/// </summary>
		IDictionary<String,Object>		Data
		{
			get;
		}
	}

	internal delegate IState BuildInitialStateDelegate(IDevice device, IStateContext context);
}
