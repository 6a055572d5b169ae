namespace VellaLio.Taxes;

/// <summary>
/// Clase estática que contiene funciones de extensión del tipo <see cref="FiscalControlID"/>
/// </summary>
public static class FiscalControlID_Extensions
{
	/// <summary>
	/// Función que devuelve el id de LicE del control fiscal
	/// </summary>
	public static FiscalControlLiceID GetLiceID(this FiscalControlID fiscalControlID)
	{
		var result = fiscalControlID switch
		{
			FiscalControlID.NONE => FiscalControlLiceID.NONE,
			FiscalControlID.VERIFACTU => FiscalControlLiceID.VERIFACTU,
			FiscalControlID.TBAI_ARABA => FiscalControlLiceID.TBAI,
			FiscalControlID.TBAI_BIZKAIA => FiscalControlLiceID.TBAI,
			FiscalControlID.TBAI_GIPUZKOA => FiscalControlLiceID.TBAI,
			_ => FiscalControlLiceID.NONE,
		};
		return result;
	}
}
