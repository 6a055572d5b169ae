namespace VellaLio.Taxes;

/// <summary>
/// Clase que representa un Control fiscal con sus diferentes versiones
/// </summary>
public class FiscalControl
{
	/// <summary>
	/// Identificador del control Fiscal
	/// </summary>
	public required FiscalControlID ID { get; init; }

	/// <summary>
	/// Indica si el control fiscal está habilitado
	/// </summary>
	public required bool FiscalControlEnabled { get; init; }

	/// <summary>
	/// Función con el nombre del control fiscal
	/// </summary>
	public required Func<string> Name { get; init; }

	/// <summary>
	/// Listado de las diferentes versiones que tiene el control fiscal
	/// </summary>
	public required IReadOnlyList<FiscalControlVersion> Versions { get; init; }
}
