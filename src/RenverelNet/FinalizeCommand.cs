/*
 * Handles the finalize command. With AccionDebug set, it triggers the session's debug action and
 * returns an error asking to close through the UI. Otherwise it disposes the submission service
 * and, outside debug mode, clears BridgeHost.KeepRunning.
 */
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.SharedRenverelNet;

class FinalizeCommand : CmdFunction<CmdFinalizar_OUT, CmdFinalizar_IN>
{
	CmdSerializationNewtonsoft m_Serialization;
	public FinalizeCommand(CmdSerializationNewtonsoft serialization)
	{
		m_Serialization = serialization;
	}
	public override string Name { get { return CommandInfo.ID_ComandoFinalizar; } }

	protected override ICmdSerialization CmdSerialization { get { return m_Serialization; } }

	public override CmdFinalizar_OUT Execute(CmdFinalizar_IN cmdIn)
	{
		var accionDebug = cmdIn.AccionDebug;
		if (accionDebug) {
			// The null-conditional call skips the debug action when there is no session, but the
			// error response is still returned.
			BridgeHost.Session?.AccionDebug();
            return new CmdFinalizar_OUT {
				ErrorCodigo = "RENVEREL0600",
				ErrorDescripcion = "Por favor, use la UI para cerrar TaxSystems-SI",
            };
		}
		else {
			BridgeHost.DisposeSubmissionService();
			// In debug mode KeepRunning is left unchanged and only a farewell is printed, after
			// the submission service has already been disposed.
			if (BridgeHost.DebugMode) {
				System.Console.WriteLine("\n\n... -------- BYE! ;)");
			}
			else {
                BridgeHost.KeepRunning = false;
            }
		}
		var res = new CmdFinalizar_OUT {
			ErrorCodigo = "",
			ErrorDescripcion = "",
		};
		return res;
	}
}
