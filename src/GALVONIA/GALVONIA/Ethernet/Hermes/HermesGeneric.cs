/*
 * A parameterless delegate whose call returns an ITelegramType0.
 */
namespace GALVONIA.Ethernet.Hermes
{
	using GALVONIA.WelraNor.Utils;

	internal delegate ITelegramType0 TeleType0Creator();
}
