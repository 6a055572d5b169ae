namespace VellaLio.Taxes.ES
{
	public enum ModoOperacionIvaID
	{
		T00_NoExentaSinInversionSujetoPasivo = 0,
		T01_ExentaPorArt20 = 1,
		T02_ExentaPorArt21 = 2,
		T03_ExentaPorArt22 = 3,
		T04_ExentaPorArt23 = 4,
		T05_ExentaPorArt24 = 5,
		T06_ExentaPorArt25 = 6,
		T30_ExentaPorOtros = 30,
		T50_NoExentaConInversionSujetoPasivo = 50,
		T51_NoExentaSinInversionConInversionSujetoPasivo = 51,
		T1001_NoSujetaOT = 1001,
		T1002_NoSujetaRL = 1002,
		T1003_NoSujetaVT = 1003,
		T1004_NoSujetaIE = 1004,
	}

	public enum RegimenIvaID
	{
		T01_RegimenGeneral = 1,
		T02_Exportacion = 2,
		T03_BienesUsadosArteColeccion = 3,
		T04_OroInversion = 4,
		T05_AgenciasViaje = 5,
		T06_EntidadesEnIVA_Avanzado = 6,
		T07_CriterioCaja = 7,
		T08_IPSI_IGIC = 8,
		T09_AgenciasViaje2 = 9,
		T10_Honorarios = 10,
		T11_ArrendamientoLocalNegocioConRetencion = 11,
		T12_ArrendamientoLocalNegocioSinRetencion = 12,
		T13_ArrendamientoLocalNegocioConSinRetencion = 13,
		T14_PendienteDevengo1 = 14,
		T15_PendienteDevengo2 = 15,
		T19_RegimenEspecialAgriculturaGanaderiaPesca = 19,
		T51_OperacionesEnRecargoDeEquivalencia = 51,
		T52_OperacionesEnRegimenSimplificado = 52,
		T53_NoEsEmpresarioProfesional = 53,
	}

	public enum TipoOperacionIvaID
	{
		SujetaNoExenta = 0,
		SujetaNoExentaInversionSujetoPasivo = 1,
		SujetaExenta = 2,
		NoSujeta = 3,
	}
}
