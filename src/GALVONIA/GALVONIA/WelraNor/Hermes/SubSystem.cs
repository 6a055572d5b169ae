/*
 * Contract for subsystems that derived classes fill in: resetting their state and handling a
 * command delivered as a list of bytes.
 */
using System.Collections;
using System.Net.Sockets;
using System.Windows.Forms; 

using System.Collections.Generic;
using GALVONIA.WelraNor.ProtocolLayer.Compression;

using NLog;

namespace GALVONIA.WelraNor.Hermes
{
	/// <summary>
	/// Summary description for SubSystem.
	/// </summary>
	internal abstract class SubSystem
	{
		internal abstract void Reset();

		internal abstract void HandleSubsystemCommand(IList<byte> commandData);
		
	}
}
