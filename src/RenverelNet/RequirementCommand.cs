// Handler of the command ID_ComandoRequerimiento (no file of Back end held it); written from TaxesRemoteCommandClient's list of
// handlers and the command's DTOs in VellaLioTaxesSharedRenverelNet, in the form of the other commands (CloudSyncCommand).
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class RequirementCommand : CmdFunction<CmdRequerimiento_OUT, CmdRequerimiento_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public RequirementCommand(CmdSerializationNewtonsoft serialization) { m_Serialization = serialization; }
	public override string Name { get { return CommandInfo.ID_ComandoRequerimiento; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdRequerimiento_OUT Execute(CmdRequerimiento_IN cmdIn)
	{
		var service = BridgeHost.SubmissionService;
		if (service != null && cmdIn != null) {
			return service.Requirement(cmdIn);
		}
		return new CmdRequerimiento_OUT() {
			ErrorCodigo = "RENVEREL0700",
			ErrorDescripcion = "RequirementCommand: no hay configuración o no llegaron datos de entrada"
		};
	}
}
