/*
 * Holds a software manufacturer's name and NIF, both required at initialization.
 */
namespace VellaLio.Taxes;

public class SoftwareManufacturer
{
    public required string Name;
    public required string NIF;
}
