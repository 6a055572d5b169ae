// The bridge's submission service (BridgeHost.SubmissionService): no file of Back end held it. Written from its
// callers (Program.cs, the commands) over the tax model's TaxSystemManager, which does the work. The software's
// VERI*FACTU system id (two characters) is in no file: it comes from the setting VELLALIO_VERIFACTU_SYSTEM_ID
// (environment); without it the model refuses VERI*FACTU records (VFY-30).
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.VeriFactu.ValidadorNO_VF;
using VellaLio.Taxes.WebService;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.Renverel_Net.ControlFiscal;

/// <summary>
/// Wraps a TaxSystemManager built from a SystemConfiguration, turning command DTOs into manager
/// calls and the manager's Results back into DTOs. A failed Result is answered with the Id and
/// Description of its first message only. A success gives an output with few or no fields set.
/// BridgeHost creates it in ApplyConfiguration, registers the sellers and then calls
/// SetConfigurationFinished before commands arrive. On teardown it calls Shutdown and then Dispose.
/// Requirement blocks on the manager's asynchronous calls, and CloudSyncAsync awaits them.
/// </summary>
class TaxSystemFacade : IDisposable
{
	private readonly TaxSystemManager m_Manager;

	public TaxSystemFacade(SystemConfiguration configuration)
	{
		// A missing environment variable or a null version becomes an empty string.
		var softwareInfo = new SoftwareInfo
		{
			SoftwareName = "Renverel_Net",
			VeriFactuID = Environment.GetEnvironmentVariable("VELLALIO_VERIFACTU_SYSTEM_ID") ?? "",
			Version = configuration.Version ?? "",
			VerifactuModeOnly = false,
			VerifactuAllowMultipleSellers = true,
			TicketBaiSoftwareLicense = "",
			TicketBaiSoftwareLicenseTestAraba = "",
			TicketBaiSoftwareLicenseTestBizkaia = "",
			TicketBaiSoftwareLicenseTestGipuzkoa = "",
			TaxRoundingModeID = TaxRoundingModeID.LinePreference,
		};
		// The dependencies are built from the same configuration, so they share its TaxesNet
		// session.
		m_Manager = new TaxSystemManager(configuration.TimeProvider, softwareInfo, configuration.OwnerId, configuration.InstallationId,
			new TaxSystemManagerDependencies(configuration));
		// FCR is set after construction, from the configuration's FcrEnabled.
		m_Manager.FCR = configuration.FcrEnabled;
	}

	public void SetCertificateWarningDays(int days) => m_Manager.SetCertifExpirationWarningDays(days);

	public Result RegisterSeller(SellerInfo seller) => m_Manager.AddSeller(seller);

	public void SetConfigurationFinished(bool databaseChange) => m_Manager.ConfigurationFinished(databaseChange);

	public string GetWarningText() => m_Manager.GetWarnings();

	/// <summary>
	/// BridgeHost calls this before Dispose.
	/// </summary>
	public void Shutdown() => m_Manager.Finalizar();

	public void Dispose() => m_Manager.Dispose();

	public void SetBackgroundProcessActive(bool active) => m_Manager.BackgroundWorkerSetActive(active);

	// Alta (IdCorreccion 0) o corrección del registro IdCorreccion a partir de la factura recibida
	public CmdRegistroAlta_OUT Register(CmdRegistroAlta_IN cmdIn)
	{
		// An IdCorreccion of 5 corrects record 5, while 0 or a negative value creates a new
		// registry.
		Result<TaxRegistry> res = cmdIn.IdCorreccion > 0
			? AdaptadorFiscalDocument.GetTaxRegistryCorreccion(m_Manager, cmdIn.FacturaInfo, cmdIn.IdCorreccion)
			: AdaptadorFiscalDocument.GetTaxRegistry(m_Manager, cmdIn.FacturaInfo);
		if (res.HasErrors)
			return new CmdRegistroAlta_OUT { ErrorCodigo = res.Messages[0].Id, ErrorDescripcion = res.Messages[0].Description };

		TaxRegistry reg = res.Value;
		return new CmdRegistroAlta_OUT
		{
			ConControlFiscal = m_Manager.TaxControlEnabled(cmdIn.FacturaInfo.NIF_Emisor, DateOnly.FromDateTime(cmdIn.FacturaInfo.FechaEmision.Date)).Value,
			EsNO_Verifactu = reg.TaxSendingMode == TaxSendingMode.NoVeriFactu,
			QR = reg.QR ?? "",
			DocumentIdentifier = reg.DocumentIdentifier ?? "",
			DocumentIdentifierSub1 = reg.DocumentIdentifierSub1 ?? "",
			DocumentIdentifierSub2 = reg.DocumentIdentifierSub2 ?? "",
		};
	}

	public async Task<CmdCloudSync_OUT> CloudSyncAsync(CmdCloudSync_IN cmdIn)
	{
		// A null or empty RequirementCode runs a general sync for the seller, mode and owner ids.
		// Otherwise that requirement is sent over the full range from DateTime.MinValue to
		// DateTime.MaxValue.
		Result<TaxWebResponse> res = String.IsNullOrEmpty(cmdIn.RequirementCode)
			? await m_Manager.CloudSync(cmdIn.SellerNIF, cmdIn.TaxSendingMode, cmdIn.AllOwnerIDs)
			: await m_Manager.CloudSendRequirement(cmdIn.SellerNIF, DateTime.MinValue, DateTime.MaxValue, cmdIn.RequirementCode);
		if (res.HasErrors)
			return new CmdCloudSync_OUT { ErrorCodigo = res.Messages[0].Id, ErrorDescripcion = res.Messages[0].Description };
		// A Result without errors can still report communication failures, which are mapped to
		// RENVEREL0310 with the manager's text.
		if (res.Value.ErroresComunicacion)
			return new CmdCloudSync_OUT { ErrorCodigo = "RENVEREL0310", ErrorDescripcion = res.Value.ErroresComunicacionMsg };
		return new CmdCloudSync_OUT();
	}

	public CmdRequerimiento_OUT Requirement(CmdRequerimiento_IN cmdIn)
	{
		var cmdOut = new CmdRequerimiento_OUT();
		// An Accion outside these three leaves no error and RegistrosEnviados unset.
		switch (cmdIn.Accion)
		{
			case AccionRequerimiento.Generar:
			{
				var res = m_Manager.CloudSendRequirement(cmdIn.NIF, cmdIn.FechaInicial, cmdIn.FechaFinal, cmdIn.CodigoRequerimiento).GetAwaiter().GetResult();
				if (res.HasErrors) { cmdOut.ErrorCodigo = res.Messages[0].Id; cmdOut.ErrorDescripcion = res.Messages[0].Description; }
				else cmdOut.RegistrosEnviados = res.Value.RegistrosModificados;
				break;
			}
			case AccionRequerimiento.EnviarPendientes:
			{
				var res = m_Manager.CloudSendPendingRequirements().GetAwaiter().GetResult();
				if (res.HasErrors) { cmdOut.ErrorCodigo = res.Messages[0].Id; cmdOut.ErrorDescripcion = res.Messages[0].Description; }
				else cmdOut.RegistrosEnviados = res.Value.RegistrosModificados;
				break;
			}
			case AccionRequerimiento.CorregirCodigo:
			{
				var res = m_Manager.RequirementChangeCode(cmdIn.CodigoRequerimiento, cmdIn.NuevoCodigo).GetAwaiter().GetResult();
				if (res.HasErrors) { cmdOut.ErrorCodigo = res.Messages[0].Id; cmdOut.ErrorDescripcion = res.Messages[0].Description; }
				else cmdOut.RegistrosEnviados = res.Value;
				break;
			}
		}
		// The pending count is read after every action, failed ones included.
		cmdOut.RegistrosPendientes = m_Manager.RequirementCountPending();
		return cmdOut;
	}

	public CmdRegistroEventos_OUT RegisterEvent(CmdRegistroEventos_IN cmdIn)
	{
		// With all four checks requested, the value is
		// SelfHash|SelfSignature|ChainInfo|ChainDates. Only the two anomaly detection events use
		// it.
		ValidationProceses checks = 0;
		if (cmdIn.CheckHashIntegrity) checks |= ValidationProceses.SelfHash;
		if (cmdIn.CheckSignatureIntegrity) checks |= ValidationProceses.SelfSignature;
		if (cmdIn.CheckChainTraceability) checks |= ValidationProceses.ChainInfo;
		if (cmdIn.CheckDateTraceability) checks |= ValidationProceses.ChainDates;

		// Event types without their own manager call go to the generic RegistroAltaEvento, which
		// carries OtherData and ExportNumberOfItems.
		Result<TaxEventRegistry> res = cmdIn.TaxEventType switch
		{
			TaxEventType.InicioControl => m_Manager.RegistroAltaEvento_InicioControl(cmdIn.NIF),
			TaxEventType.FinalControl => m_Manager.RegistroAltaEvento_FinalControl(cmdIn.NIF),
			TaxEventType.BackupRestored => m_Manager.RegistroAltaEvento_CopiaSeguridadRecuperada(cmdIn.NIF),
			TaxEventType.Summary => m_Manager.RegistroAltaEvento_Resumen(cmdIn.NIF, cmdIn.DatetimeInit),
			TaxEventType.AnomalyEventDetection => m_Manager.RegistroAltaEvento_LanzarDeteccionAnomaliasRegistroEventos(cmdIn.NIF, cmdIn.DatetimeInit, cmdIn.DatetimeEnd, checks),
			TaxEventType.AnomalyInvoicingDetection => m_Manager.RegistroAltaEvento_LanzarDeteccionAnomaliasRegistroFacturacion(cmdIn.NIF, cmdIn.DatetimeInit, cmdIn.DatetimeEnd, checks),
			_ => m_Manager.RegistroAltaEvento(new TaxEventInfo
			{
				EventType = cmdIn.TaxEventType,
				OtherData = cmdIn.OtherData,
				ExportNumberOfItems = cmdIn.ExportNumberOfItems,
			}, cmdIn.NIF),
		};
		if (res.HasErrors)
			return new CmdRegistroEventos_OUT { ErrorCodigo = res.Messages[0].Id, ErrorDescripcion = res.Messages[0].Description };
		// Success returns an output with no error set.
		return new CmdRegistroEventos_OUT();
	}
}
