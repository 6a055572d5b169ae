/*
 * Two classes carry the tax web service exchange. TaxWebRequest copies the seller, installation,
 * version, test and sending-mode data from one base TaxRegistry and collects the registry lines
 * sent with it. RetardoEnvioSuperado marks the lines that have to be sent as delayed.
 * TaxWebResponse accumulates the partial responses into one overall result.
 */
using VellaLio.Infrastructure;
using System;
using System.Collections.Generic;

namespace VellaLio.Taxes.WebService;

public class TaxWebRequest
{
	public string SellerNIF;
	public string NombreRazon;
	public string OwnerID;
	public string InstallationID;
	public FiscalControlVersionID FiscalControlVersionID;
	public bool TestMode;
	public TaxSystemDTO TaxSystemDTO;
	public List<TaxRegistry> TaxRegistryLines;

	public string RequirementCode;
	public bool RequirementEnd;
	public TaxSendingMode TaxSendingMode;

	/// <summary>
	/// The constructor copies identity fields from the base registry and takes the seller name from
	/// the DTO. TaxRegistryLines starts empty, so RetardoEnvioSuperado returns false until the
	/// caller adds lines.
	/// </summary>
	public TaxWebRequest(TaxRegistry taxregistryBase, TaxSystemDTO taxSystemDTO, string requirementCode, bool requirementEnd = true)
	{
		SellerNIF = taxregistryBase.SellerNIF;
		NombreRazon = taxSystemDTO.SellerInfo.GetFullName();
		OwnerID = taxregistryBase.OwnerID;
		InstallationID = taxregistryBase.InstallationID;
		FiscalControlVersionID = taxregistryBase.FiscalControlVersionID;
		TestMode = taxregistryBase.TestMode;
		TaxSystemDTO = taxSystemDTO;
		TaxRegistryLines = new List<TaxRegistry>();
		RequirementCode = requirementCode;
		RequirementEnd = requirementEnd;
		TaxSendingMode = taxregistryBase.TaxSendingMode;
	}

	/// <summary>
	/// A line is delayed when its generation offset hours differ from the current local offset
	/// hours, or when it was generated at or before now minus the margin. For example, with now at
	/// 12:00:00 and a margin of 120, a line generated at 11:58:00 is delayed. Each delayed line
	/// gets DelayedSend set, and the method returns whether any line did.
	/// </summary>
	public bool RetardoEnvioSuperado(int segundosMargen)
	{
		var horaActual = TaxSystemDTO.TaxEngine.EngineTimeProvider.GetLocalNow();
		var offset = horaActual.Offset;
		var n = offset.Hours;
		var fechamargenEnvio = horaActual.DateTime.AddSeconds(-segundosMargen);

		bool Retardo = false;

		foreach (var linea in this.TaxRegistryLines)
		{
			if (linea.GenerationOffsetHours != n || linea.GenerationDateTime <= fechamargenEnvio)
			{
				Retardo=true;
				linea.DelayedSend = true;
			}
		}

		return Retardo;
	}
}

public class TaxWebResponse
{
	public required EstadoEnvio EstadoGlobalEnvio;
	public required int SegundosSiguienteEnvio;
	public required bool FueraDeMargen;
	public required int RegistrosModificados;
	public required bool ErroresComunicacion;
	public required string ErroresComunicacionMsg;

	/// <summary>
	/// Folds one partial response into this one. The larger wait wins, modified counts add up, and
	/// a communication error stays set once seen, keeping the latest message. FueraDeMargen is left
	/// as it is.
	/// </summary>
	public void IxverenrRespuestaParcial(TaxWebResponse respuestaParcial)
	{
		if (respuestaParcial.SegundosSiguienteEnvio > this.SegundosSiguienteEnvio)
		{
			this.SegundosSiguienteEnvio = respuestaParcial.SegundosSiguienteEnvio;
		}

		this.RegistrosModificados += respuestaParcial.RegistrosModificados;

		if (respuestaParcial.ErroresComunicacion)
		{
			this.ErroresComunicacion = true;
			this.ErroresComunicacionMsg = respuestaParcial.ErroresComunicacionMsg;
		}

		IxverenEstadoParcial(respuestaParcial.EstadoGlobalEnvio);
	}

	/// <summary>
	/// SinEnvios adopts the partial state, and ParcialmenteCorrecto stays as it is. Correcto merged
	/// with Incorrecto or ParcialmenteCorrecto, or Incorrecto merged with Correcto or
	/// ParcialmenteCorrecto, becomes ParcialmenteCorrecto. So Correcto followed by Incorrecto gives
	/// ParcialmenteCorrecto.
	/// </summary>
	public void IxverenEstadoParcial(EstadoEnvio estadoParcial)
	{
		EstadoEnvio actual = this.EstadoGlobalEnvio;
		switch (actual)
		{
			case EstadoEnvio.SinEnvios:
				this.EstadoGlobalEnvio = estadoParcial;
				break;
			case EstadoEnvio.Correcto:
				switch (estadoParcial)
				{
					case EstadoEnvio.ParcialmenteCorrecto:
					case EstadoEnvio.Incorrecto:
						this.EstadoGlobalEnvio = EstadoEnvio.ParcialmenteCorrecto;
						break;
					default:
						break;
				}
				break;
			case EstadoEnvio.ParcialmenteCorrecto:
				this.EstadoGlobalEnvio = EstadoEnvio.ParcialmenteCorrecto;
				break;
			case EstadoEnvio.Incorrecto:
				switch (estadoParcial)
				{
					case EstadoEnvio.Correcto:
					case EstadoEnvio.ParcialmenteCorrecto:
						this.EstadoGlobalEnvio = EstadoEnvio.ParcialmenteCorrecto;
						break;
					default:
						break;
				}
				break;
			default:
				break;
		}
	}
	/// <summary>
	/// This is the result for a send with nothing to send: SinEnvios, zero wait and counts, and no
	/// error.
	/// </summary>
	public static VellaLio.Infrastructure.Result<TaxWebResponse> ResultSinEnvios = new ResultBuilder<TaxWebResponse>(new()
	{
		EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
		SegundosSiguienteEnvio = 0,
		FueraDeMargen = false,
		RegistrosModificados = 0,
		ErroresComunicacion = false,
		ErroresComunicacionMsg = "",
	});
}
