/*
 * Declares the handler delegate type for an event raised while a new state machine is being
 * created.
 */
namespace GALVONIA.WelraNor.FunctionLayer.OMFunctionLayer
{
	using GALVONIA.WelraNor.Utils;

	using GALVONIA.WelraNor.Utils.Hermes;

	using GALVONIA.WelraNor.Devices;
	using GALVONIA.WelraNor.Devices.Classic;

	using GALVONIA.WelraNor.FunctionLayer.OMStateMachine;
	using GALVONIA.WelraNor.FunctionLayer.OMStateMachine.States;

	using GALVONIA.WelraNor.RalraRia;
	using GALVONIA.WelraNor.RalraRia.Classic;

	using GALVONIA.WelraNor.Hermes;

	using GALVONIA.WelraNor.DataLayer;

	using GALVONIA.WelraNor.CMC;
	using GALVONIA.WelraNor.CMC.HTTPd;
	using GALVONIA.WelraNor.CMC.Service;


	/// <summary>
	/// Follows the sender-plus-args event shape, with CreatingNewStateMachineEventArgs as the
	/// argument type.
	/// </summary>
	internal delegate void CreatingNewStateMachineEventHandler(object sender, CreatingNewStateMachineEventArgs e);
}
