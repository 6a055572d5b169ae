/*
 * Handles the configuration command by passing its input to BridgeHost.ApplyConfiguration and
 * returning that result. A null input or any thrown exception becomes an output carrying an error
 * code and description, so nothing propagates.
 */
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using System;

class ConfigCommand : CmdFunction<CmdConfig_OUT, CmdConfig_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public ConfigCommand(CmdSerializationNewtonsoft serialization)
	{
		m_Serialization = serialization;
	}
	public override string Name { get { return CommandInfo.ID_ComandoConfig; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdConfig_OUT Execute(CmdConfig_IN cmdIn)
	{
		if (cmdIn == null) {
			return new CmdConfig_OUT {
				ErrorCodigo = "RENVEREL1800",
				ErrorDescripcion = "No se puede ejecutar un comando CMD_CONFIG, faltan datos de entrada."
			};
		}
        try {
            return BridgeHost.ApplyConfiguration(cmdIn);
		}
		catch(Exception ex) {
			return new CmdConfig_OUT {
				ErrorCodigo = "RENVEREL1810",
                ErrorDescripcion = ex.Message
            };
		}
	}
}
