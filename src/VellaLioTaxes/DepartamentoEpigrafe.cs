/*
 * Holds a required CodigoDepartamento integer paired with a required Epigrafe string.
 */
namespace VellaLio.Taxes;

public class DepartamentoEpigrafe
{
	public required int CodigoDepartamento;
	public required string Epigrafe;
}
