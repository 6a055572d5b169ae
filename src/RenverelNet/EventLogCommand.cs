// Handler of the command ID_ComandoRegistroEventos (no file of Back end held it); written from TaxesRemoteCommandClient's list of
// handlers and the command's DTOs in VellaLioTaxesSharedRenverelNet, in the form of the other commands (CloudSyncCommand).
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class EventLogCommand : CmdFunction<CmdRegistroEventos_OUT, CmdRegistroEventos_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public EventLogCommand(CmdSerializationNewtonsoft serialization) { m_Serialization = serialization; }
	public override string Name { get { return CommandInfo.ID_ComandoRegistroEventos; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdRegistroEventos_OUT Execute(CmdRegistroEventos_IN cmdIn)
	{
		var service = BridgeHost.SubmissionService;
		if (service != null && cmdIn != null) {
			return service.RegisterEvent(cmdIn);
		}
		return new CmdRegistroEventos_OUT() {
			ErrorCodigo = "RENVEREL0800",
			ErrorDescripcion = "EventLogCommand: no hay configuración o no llegaron datos de entrada"
		};
	}
}
