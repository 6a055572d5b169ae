namespace VellaLio.Taxes;

/// <summary>
/// Clase estática que contiene funciones de extensión del tipo <see cref="FiscalControlVersionID"/>
/// </summary>
public static class FiscalControlVersionID_Extensions
{
	/// <summary>
	/// Función que devuelve el objeto <see cref="FiscalControlVersion"/> a partir del id de <see cref="FiscalControlVersionID"/>
	/// </summary>
	public static FiscalControlVersion FiscalControlVersion(this FiscalControlVersionID versionID)
	{
		return FiscalControlVersion_Set.Versions.TryGetValue(versionID, out var version) ? version : FiscalControlVersion_Set.NOCONTROL_1_0;
	}

	/// <summary>
	/// Función que indica si el control fiscal está habilitado o no
	/// </summary>
	public static bool TaxControlEnabled(this FiscalControlVersionID versionID)
	{
		return versionID switch
		{
			FiscalControlVersionID.NONE => false,
			_ => true
		};
	}
}
