/*
 * Callback receiving StatusEntry records and the caller's argument.
 */
namespace GALVONIA.WelraNor.Hermes.FileIO
{
	internal delegate void GetStatusCallback(StatusEntry[] entries, object callbackArg);
}
