/*
 * Handles the cloud sync command by passing its input to the submission service and blocking until
 * that asynchronous call ends.
 */
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;

class CloudSyncCommand: CmdFunction<CmdCloudSync_OUT, CmdCloudSync_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public CloudSyncCommand(CmdSerializationNewtonsoft serialization) { m_Serialization = serialization; }
	public override string Name { get { return CommandInfo.ID_ComandoCloudSync; } }
	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdCloudSync_OUT Execute(CmdCloudSync_IN cmdIn)
	{
		var excontext = BridgeHost.SubmissionService;
		// The service is null until ApplyConfiguration has run. With no service or no input, the
		// command answers RENVEREL0300 instead of throwing.
		if (excontext != null && cmdIn != null) {
			return BridgeHost.SubmissionService.CloudSyncAsync(cmdIn).GetAwaiter().GetResult();
		}
		var ier = new CmdCloudSync_OUT() {
			ErrorCodigo = "RENVEREL0300",
			ErrorDescripcion = "ComandoCloudSync: no hay nada que hacer, no llegaron datos de entrada"
		};
		return ier;
	}
}
