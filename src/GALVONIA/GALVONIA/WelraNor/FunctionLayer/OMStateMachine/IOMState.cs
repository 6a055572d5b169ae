/*
 * Extends IState with a settable classic device and a method that hands the state received
 * telegrams. Also declares a handler delegate for type-0 telegram events.
 */
namespace GALVONIA.WelraNor.FunctionLayer.OMStateMachine
{
	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Devices;
	using GALVONIA.WelraNor.Devices.Classic;

	using GALVONIA.State;
	using GALVONIA.State.GenericStateMachine;

	internal interface IOMState : IState
	{
		IClassicDevice		Device
		{ get; set; }

		void ProcessReceivedTelegram(ITelegram tele);
	}

	internal delegate void ReceivedTelegramType0EventHandler(object sender, ReceivedTelegramType0EventArgs e);
}
