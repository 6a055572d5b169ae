/*
 * Sends typed tax commands over a two-way named pipe and gives back typed replies, by deriving
 * from NamedPipeDuplexCMD and implementing ICmdTaxesNET. The constructor registers eight command
 * processors, all built on the same Newtonsoft serializer that it also passes to the base. Every
 * public method follows one pattern. It swaps a non-positive timeout for a per-command default and
 * calls EjecutaComandoRemoto with the request, a command ID and the timeout. It returns the reply
 * in Item1 when there is one, and otherwise builds an empty reply of the same type carrying Item2
 * as the error description and a per-command string-table code.
 */
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet.Extensions;
using VellaLio.Taxes.SharedRenverelNet.Log;
using VellaLio.Taxes.SharedRenverelNet.NamedPipe;
using System.Text;


/// <summary>
/// Callers such as the list contexts below judge success only by ErrorDescripcion, so every method
/// returns an object, and a failed call shows up as a filled-in error rather than a null.
/// </summary>
class TaxesRemoteCommandClient : NamedPipeDuplexCMD, ICmdTaxesNET
{
	#region Constructor
	/// <summary>
	/// The serializer is cast to ICmdSerialization for the base constructor and also handed to each
	/// processor, so requests, replies and the processors' payloads all share one serializer
	/// instance.
	/// </summary>
	public TaxesRemoteCommandClient(string pipeClientName, string pipeServerName, CmdSerializationNewtonsoft cmdSerializationNewtonsoft, ILog log) 
		: base(pipeClientName, pipeServerName, (ICmdSerialization) cmdSerializationNewtonsoft, log)
	{

		// These registrations run after the base constructor has finished, so the base has already
		// been set up with the pipe names, serializer and log.
		AddProcesadorComandoRemoto(new EchoCommand        (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new ConfigCommand      (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new RegistrationCommand(cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new CloudSyncCommand   (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new FinalizeCommand    (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new ProcessCommand     (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new RequirementCommand (cmdSerializationNewtonsoft));
		AddProcesadorComandoRemoto(new EventLogCommand    (cmdSerializationNewtonsoft));
	}
	#endregion Constructor


	#region Comandos
	
	/// <summary>
	/// The default of -1, like any value up to 0, means "use the command's own default"; for
	/// example 0 becomes CommandInfo.Timeout_ComandoChainingInfoGET, while 30 is passed on as 30
	/// seconds.
	/// </summary>
	public CmdChainingInfoGET_OUT ComandoChainingInfoGET(CmdChainingInfoGET_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		// The test is <= 0 rather than == -1, so an explicit 0 cannot reach EjecutaComandoRemoto
		// as a zero-second timeout.
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoChainingInfoGET;

		// The generic arguments give the reply type first and the request type second, and the
		// command ID chooses the remote operation, so all three must stay matched when a command
		// is added or changed.
		var response = EjecutaComandoRemoto<CmdChainingInfoGET_OUT, CmdChainingInfoGET_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoChainingInfoGET, timeoutForResponseSeconds);
		// A non-null Item1 is returned as it is, including any error fields the remote side set in
		// it.
		if (response.Item1 != null) 
			return response.Item1;

		// Without a reply, Item2 becomes the description, and a fixed string-table entry tied to
		// this command becomes the code.
		return new CmdChainingInfoGET_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28074),
		};
	}

	/// <summary>
	/// Sends the ChainingDTO itself as the request body rather than a wrapper _IN type, and returns
	/// the generic CmdSimple_OUT.
	/// </summary>
	public CmdSimple_OUT ComandoChainingInfoSET(ChainingDTO comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoChainingInfoSET;

		var response = EjecutaComandoRemoto<CmdSimple_OUT, ChainingDTO>(comandoRespuestaEnviado, CommandInfo.ID_ComandoChainingInfoSET, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdSimple_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28084),
		};
	}

	/// <summary>
	/// Follows the same timeout, call and fallback pattern with the TaxRegistry add command ID.
	/// </summary>
	public CmdSimple_OUT ComandoTaxRegistry_DB_Add(TaxRegistryDTO comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Add;

		var response = EjecutaComandoRemoto<CmdSimple_OUT, TaxRegistryDTO>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxRegistry_DB_Add, timeoutForResponseSeconds);
		if (response.Item1 != null)
			return response.Item1;

		return new CmdSimple_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28086),
		};
	}

	public CmdTaxRegistry_DB_Load_OUT TaxRegistry_DB_Load(CmdTaxRegistry_DB_Load_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Load;

		var response = EjecutaComandoRemoto<CmdTaxRegistry_DB_Load_OUT, CmdTaxRegistry_DB_Load_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxRegistry_DB_Load, timeoutForResponseSeconds);
		if (response.Item1 != null)
			return response.Item1;

		return new CmdTaxRegistry_DB_Load_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28080),
		};
	}

	public CmdTaxRegistry_DB_Save_OUT TaxRegistry_DB_Save(CmdTaxRegistry_DB_Save_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Save;

		var response = EjecutaComandoRemoto<CmdTaxRegistry_DB_Save_OUT, CmdTaxRegistry_DB_Save_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxRegistry_DB_Save, timeoutForResponseSeconds);
		if (response.Item1 != null)
			return response.Item1;

		return new CmdTaxRegistry_DB_Save_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28082),
		};
	}

	/// <summary>
	/// When no positive timeout is given, this command uses the ChainingInfoGET default, since it
	/// has no default constant of its own here.
	/// </summary>
	public CmdSimple_OUT ComandoUIEventInfo(CmdUIEventInfo_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoChainingInfoGET;

		var response = EjecutaComandoRemoto<CmdSimple_OUT, CmdUIEventInfo_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoUIEventInfo, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdSimple_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28092),
		};
	}


	/// <summary>
	/// Also uses the ChainingInfoGET timeout default; only the command ID, the types and the error
	/// code differ.
	/// </summary>
	public CmdChainingTaxEventInfoGET_OUT ComandoChainingTaxEventInfoGET(CmdChainingTaxEventInfoGET_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoChainingInfoGET;

		var response = EjecutaComandoRemoto<CmdChainingTaxEventInfoGET_OUT, CmdChainingTaxEventInfoGET_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoChainingTaxEventInfoGET, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdChainingTaxEventInfoGET_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28094),
		};
	}

	/// <summary>
	/// Uses the ChainingInfoSET timeout default and sends the ChainingTaxEventDTO directly as the
	/// request.
	/// </summary>
	public CmdSimple_OUT ComandoChainingTaxEventInfoSET(ChainingTaxEventDTO comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoChainingInfoSET;

		var response = EjecutaComandoRemoto<CmdSimple_OUT, ChainingTaxEventDTO>(comandoRespuestaEnviado, CommandInfo.ID_ComandoChainingTaxEventInfoSET, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdSimple_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28088),
		};
	}

	/// <summary>
	/// Uses the TaxRegistry add timeout default for the tax event registry add command.
	/// </summary>
	public CmdSimple_OUT ComandoTaxEventRegistry_DB_Add(TaxEventRegistryDTO comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Add;

		var response = EjecutaComandoRemoto<CmdSimple_OUT, TaxEventRegistryDTO>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxEventRegistry_DB_Add, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdSimple_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28090),
		};
	}

	/// <summary>
	/// Uses the TaxRegistry load timeout default for loading tax event registries.
	/// </summary>
	public CmdTaxEventRegistry_DB_Load_OUT TaxEventRegistry_DB_Load(CmdTaxEventRegistry_DB_Load_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Load;

		var response = EjecutaComandoRemoto<CmdTaxEventRegistry_DB_Load_OUT, CmdTaxEventRegistry_DB_Load_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxEventRegistry_DB_Load, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdTaxEventRegistry_DB_Load_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28036),
		};
	}

	/// <summary>
	/// Uses the TaxRegistry save timeout default; TaxEventRegistryListContext.SaveChanges calls
	/// this method.
	/// </summary>
	public CmdTaxEventRegistry_DB_Save_OUT TaxEventRegistry_DB_Save(CmdTaxEventRegistry_DB_Save_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Save;

		var response = EjecutaComandoRemoto<CmdTaxEventRegistry_DB_Save_OUT, CmdTaxEventRegistry_DB_Save_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoTaxEventRegistry_DB_Save, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdTaxEventRegistry_DB_Save_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28038),
		};
	}

	/// <summary>
	/// Uses the TaxRegistry load timeout default for loading the summary.
	/// </summary>
	public CmdSummary_DB_Load_OUT Summary_DB_Load(CmdSummary_DB_Load_IN comandoRespuestaEnviado, int timeoutForResponseSeconds = -1)
	{
		if (timeoutForResponseSeconds <= 0)
			timeoutForResponseSeconds = CommandInfo.Timeout_ComandoTaxRegistry_DB_Load;

		var response = EjecutaComandoRemoto<CmdSummary_DB_Load_OUT, CmdSummary_DB_Load_IN>(comandoRespuestaEnviado, CommandInfo.ID_ComandoSummary_DB_Load, timeoutForResponseSeconds);
		if (response.Item1 != null) 
			return response.Item1;

		return new CmdSummary_DB_Load_OUT()
		{
			ErrorDescripcion = response.Item2,
			ErrorCodigo = StringTable.GetString(28032),
		};
	}
	#endregion Comandos
}
