/*
 * Immutable pair of a code and its description, both fixed by the constructor.
 */
namespace VellaLio.Taxes.ES_BI;

public class Epigrafe {
    public readonly String Codigo;
    public readonly String Descripcion;

    public Epigrafe(
        String codigo,
        String descripcion) {
        this.Codigo = codigo;
        this.Descripcion = descripcion;
    }
}
