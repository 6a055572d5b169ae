/*
 * Function layer contract exposing classic and Hermes communication; it is disposable and
 * startable.
 */
namespace GALVONIA.WelraNor.FunctionLayer
{
	using System;

	using GALVONIA.WelraNor.Utils;
	using GALVONIA.WelraNor.Utils.Hermes;

	internal interface IFunctionLayer : System.IDisposable, IStartable
	{
		IOMComm Comm
		{ get; }

		IHermesComm HermesComm
		{ get; }
	}
}
