/*
 * Lists the filter configuration kinds: simple or multiple selection and exclusion, each multiple
 * combined OrElse or AndAlso, plus Localidades.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Buscador
{
    [Serializable()]
    public enum EnumTipoConfiguracionFiltro
    {
        SeleccionSimple = 0,
        SeleccionMultipleOrElse = 1,
        SeleccionMultipleAndAlso = 2,
        ExclusionSimple = 3,
        ExclusionMultipleOrElse = 4,
        ExclusionMultipleAndAlso = 5,
        Localidades = 6,
    }
}
