/*
 * Adapts ITaxSystemManagerDependencies onto the ICmdTaxesNET command object taken from the
 * SystemConfiguration, so each load or add becomes one command call with an input DTO. Every
 * method that returns a Result turns a non-empty ErrorDescripcion from the command into a user
 * error, and turns any thrown exception into an exception error. Callers therefore receive
 * failures as Result values rather than exceptions. The list loads create a fresh GUID context ID
 * and pass it both to the command and to the list context they return. They then map the returned
 * DTO list into domain objects before clearing and disposing the DTOs. Every context built here
 * keeps the same command object for later work.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.Shared.DTOs;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.TaxSystem;
using System;
using System.Collections.Generic;

/// <summary>
/// Esta clase nos facilita obtener las dependencias de un TaxSystemManager
/// </summary>
class TaxSystemManagerDependencies : ITaxSystemManagerDependencies
{
	/// <summary>
	/// The command object is shared with every context this class creates, and all database work
	/// goes through it.
	/// </summary>
	private readonly ICmdTaxesNET m_CmdTaxesNET;
	private readonly ICmdSerialization m_Serialization;

	public TaxSystemManagerDependencies(SystemConfiguration excontext)
	{
		m_CmdTaxesNET = excontext.TaxesNet;
		// Serialization is fixed to the Newtonsoft-based implementation, whatever the
		// configuration holds.
		m_Serialization = new CmdSerializationNewtonsoft();
	}

	public ICmdSerialization Serialization =>m_Serialization;
	/// <summary>
	/// Returns a context built from the command's ChainingDTO together with the command object, so
	/// later chaining work reaches the same backend.
	/// </summary>
	public Result<IChainingInfoContext> ChainingInfo_DB_Load(string installationID, string sellerNIF)
	{
		try {
			var outDTO = m_CmdTaxesNET.ComandoChainingInfoGET(new CmdChainingInfoGET_IN() {
				InstallationID = installationID,
				SellerNIF = sellerNIF,
			});
			// A non-empty description means the command failed: its text goes back as a user error
			// and no context is built.
			if (outDTO.ErrorDescripcion != "") {
				return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult<IChainingInfoContext>();
			}
			return new ResultBuilder<IChainingInfoContext>(new ChainingInfoContext(outDTO.ChainingDTO, m_CmdTaxesNET));
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult<IChainingInfoContext>();
		}
	}

	public Result<IChainingTaxEventInfoContext> ChainingTaxEventInfo_DB_Load(string installationID, string sellerNIF)
	{
		try {
			var outDTO = m_CmdTaxesNET.ComandoChainingTaxEventInfoGET(new CmdChainingTaxEventInfoGET_IN() {
				InstallationID = installationID,
				SellerNIF = sellerNIF,
			});
			if (outDTO.ErrorDescripcion != "") {
				return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult<IChainingTaxEventInfoContext>();
			}
			return new ResultBuilder<IChainingTaxEventInfoContext>(new ChainingTaxEventInfoContext(outDTO.ChainingDTO, m_CmdTaxesNET));
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult<IChainingTaxEventInfoContext>();
		}
	}

	public Result TaxRegistry_DB_Add(TaxRegistry registry)
	{
        try {
            // The registry is mapped to a DTO that the using declaration disposes when the method
            // returns, whether the command succeeded, reported an error or threw.
            using var regDTO = TaxRegistryMapper.ToRegistryDto(registry);
            var outDTO = m_CmdTaxesNET.ComandoTaxRegistry_DB_Add(regDTO);
            if (outDTO.ErrorDescripcion != "") {
				return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult();
            }
            // Success carries no payload, so the shared OK instance is returned.
            return Result.OK_static;
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult();
		}
	}

	/// <summary>
	/// Nullable filters are passed through as given, except pending, which TaxRegistryMapper
	/// converts to an integer before it goes into the command; installationID is null when omitted.
	/// </summary>
	public Result<ITaxRegistryListContext> TaxRegistry_DB_Load(bool tracking, string sellerNIF, bool? pending, TaxSendingMode? taxSendingMode, string ownerID, string serie, DateTime? initialDateTime, DateTime? finalDateTime, int id_Exacto, string codigoRequerimiento, string installationID = null)
	{
        try {
            // The new context ID ties this load to the TaxRegistryListContext returned below,
            // which receives the same ID and the command object.
            string contextID = Guid.NewGuid().ToString();
            var outDTO = m_CmdTaxesNET.TaxRegistry_DB_Load(new CmdTaxRegistry_DB_Load_IN() {
				ContextID = contextID,
				sellerNIF = sellerNIF,
                pending = TaxRegistryMapper.NullableBoolToInt(pending),
				taxSendingMode = taxSendingMode,
				ownerID = ownerID,
				installationID = installationID,
				serie = serie,
				fechaInicial = initialDateTime,
				fechaFinal = finalDateTime,
				ID_Exacto = id_Exacto,
				codigoRequerimiento = codigoRequerimiento
			});
            if (outDTO.ErrorDescripcion != "") {
				return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult<ITaxRegistryListContext>();
			}
			// The DTO list is mapped first, then the DTOs are cleared and disposed and the
			// reference dropped, so the returned context holds only mapped TaxRegistry objects.
			// Swapping these steps would map a list that had already been cleared.
			var taxRegList = TaxRegistryMapper.ToRegistryList(outDTO.Lista);
			TaxRegistryListCleaner.ClearAndDisposeTaxRegistryDtos(outDTO.Lista);
			outDTO.Lista = null;
			return new ResultBuilder<ITaxRegistryListContext>(new TaxRegistryListContext(m_CmdTaxesNET, contextID, taxRegList));
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult<ITaxRegistryListContext>();
		}
	}

	public void EventInfoToUI(List<string> eventInfoList)
	{
        // This is a fire-and-forget notice to the UI: any exception from building or sending the
        // command is caught and dropped, so the caller never learns whether it arrived.
        try {
			var inDTO = new CmdUIEventInfo_IN(){
			    EventInfoList = eventInfoList
		    };

		    m_CmdTaxesNET.ComandoUIEventInfo(inDTO);
        } catch {
        }
	}

	public Result TaxEventRegistry_DB_Add(TaxEventRegistry taxEventRegistry)
	{
        try {
            using var regDTO = TaxRegistryMapper.ToEventRegistryDto(taxEventRegistry);
            var outDTO = m_CmdTaxesNET.ComandoTaxEventRegistry_DB_Add(regDTO);
            if (outDTO.ErrorDescripcion != "") {
				return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult();
            }
            return Result.OK_static;
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult();
		}
	}

	public Result<ITaxEventRegistryListContext> TaxEventRegistry_DB_Load(bool tracking, string installationID, string sellerNIF, DateTime? fechaInicial, DateTime? fechaFinal, int id_Exacto, TaxEventType? taxEventType, bool getLast)
	{
        try {
            int intTaxEventType;
            // A missing event type is sent as -1; otherwise the enum's integer value goes out, so
            // a TaxEventType whose value is 2 is sent as 2.
            if(taxEventType.HasValue) {
                intTaxEventType = (int)taxEventType.Value;
            } else {
                intTaxEventType = -1;
            }
            string contextID = Guid.NewGuid().ToString();
            var outDTO = m_CmdTaxesNET.TaxEventRegistry_DB_Load(new CmdTaxEventRegistry_DB_Load_IN() {
                ContextID = contextID,
                Tracking = tracking,
                InstallationID = installationID,
                SellerNIF = sellerNIF,
                FechaInicial = fechaInicial,
                FechaFinal = fechaFinal,
                ID_Exacto = id_Exacto,
                TaxEventType = intTaxEventType,
                GetLast = getLast,
            });
            if (outDTO.ErrorDescripcion != "") {
                return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult<ITaxEventRegistryListContext>();
            }
            // Follows the same map-then-dispose order as TaxRegistry_DB_Load, here with the event
            // registry mapper and cleaner.
            var taxRegList = TaxRegistryMapper.ToEventRegistryList(outDTO.Lista);
            TaxEventRegistryListCleaner.ClearAndDisposeTaxEventRegistryDtos(outDTO.Lista);
            outDTO.Lista = null;
            return new ResultBuilder<ITaxEventRegistryListContext>(new TaxEventRegistryListContext(m_CmdTaxesNET, contextID, taxRegList));
		}
		catch(Exception ex) {
			return Message.NewExceptionError("", ex).ToResult<ITaxEventRegistryListContext>();
		}
	}

    /// <summary>
    /// Unlike the list loads, this returns the DTO's SummaryInfo object itself, with no context and
    /// no mapping.
    /// </summary>
    public Result<TaxEventInfoSummary> Summary_DB_Load(string installationID, string sellerNIF, DateTime fechaInicial, DateTime fechaFinal)
    {
        try {
            var outDTO = m_CmdTaxesNET.Summary_DB_Load(new CmdSummary_DB_Load_IN() {
                InstallationID = installationID,
                SellerNIF = sellerNIF,
                FechaInicial = fechaInicial,
                FechaFinal = fechaFinal,
            });
            if (outDTO.ErrorDescripcion != "") {
                return Message.NewUserError("", outDTO.ErrorDescripcion).ToResult<TaxEventInfoSummary>();
            }
            return new ResultBuilder<TaxEventInfoSummary>(outDTO.SummaryInfo);
        }
        catch(Exception ex) {
            // Only this method gives its exception error a descriptive first argument.
            return Message.NewExceptionError("Imprevisto en TaxesPool", ex).ToResult<TaxEventInfoSummary>();
        }
    }

}
