// Handler of the command ID_ComandoRegistroAlta (no file of Back end held it); written from TaxesRemoteCommandClient's list of
// handlers and the command's DTOs in VellaLioTaxesSharedRenverelNet, in the form of the other commands (CloudSyncCommand).
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class RegistrationCommand : CmdFunction<CmdRegistroAlta_OUT, CmdRegistroAlta_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public RegistrationCommand(CmdSerializationNewtonsoft serialization) { m_Serialization = serialization; }
	public override string Name { get { return CommandInfo.ID_ComandoRegistroAlta; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdRegistroAlta_OUT Execute(CmdRegistroAlta_IN cmdIn)
	{
		var service = BridgeHost.SubmissionService;
		if (service != null && cmdIn != null) {
			return service.Register(cmdIn);
		}
		return new CmdRegistroAlta_OUT() {
			ErrorCodigo = "RENVEREL0100",
			ErrorDescripcion = "RegistrationCommand: no hay configuración o no llegaron datos de entrada"
		};
	}
}
