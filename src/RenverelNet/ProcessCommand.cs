// Handler of the command ID_ComandoProcess (no file of Back end held it); written from TaxesRemoteCommandClient's
// list of handlers and the command's DTOs in VellaLioTaxesSharedRenverelNet, in the form of the other commands (CloudSyncCommand).
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class ProcessCommand : CmdFunction<CmdProcess_OUT, CmdProcess_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public ProcessCommand(CmdSerializationNewtonsoft serialization) { m_Serialization = serialization; }
	public override string Name { get { return CommandInfo.ID_ComandoProcess; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdProcess_OUT Execute(CmdProcess_IN cmdIn)
	{
		var service = BridgeHost.SubmissionService;
		if (service != null && cmdIn != null) {
			service.SetBackgroundProcessActive(cmdIn.BackgroundProcessActive);
			return new CmdProcess_OUT();
		}
		return new CmdProcess_OUT() {
			ErrorCodigo = "RENVEREL0500",
			ErrorDescripcion = "ProcessCommand: no hay configuración o no llegaron datos de entrada"
		};
	}
}
