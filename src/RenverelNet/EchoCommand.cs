/*
 * Answers the echo command by copying the input text unchanged into the output, so a caller can
 * check a full round trip through serialization.
 */
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class EchoCommand : CmdFunction<CmdEcho_OUT, CmdEcho_IN>
{
	CmdSerializationNewtonsoft m_Serialization;

	public EchoCommand(CmdSerializationNewtonsoft serialization)
	{
		m_Serialization = serialization;
	}
	public override string Name { get { return VellaLio.Taxes.SharedRenverelNet.CommandInfo.ID_ComandoEcho; } }

	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdEcho_OUT Execute(CmdEcho_IN cmdIn)
	{
		// An empty error code and description mark success.
		var cmdOut = new CmdEcho_OUT {
			EchoOut = cmdIn.EchoIn,
			ErrorCodigo = "",
			ErrorDescripcion = "",
		};
		return cmdOut;
	}
}
