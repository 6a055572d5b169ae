using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.App
{
    /// <summary>
    /// Todas las aplicaciones de administración deben trabajar con estos perfiles de aplicación
    /// </summary>
    [Serializable()]
    public enum EnumTipoAplicacion
    {
        SoloCarta = 0,
        SoloCartaMasPagos = 1,
        GestionComanda = 2,
        CustomerAndFood = 3,

        /// <summary>
        /// La comanda que se recibe al peticionar el método ListarComandasPendientesCobro no poseen todos los datos necesarios para poder trabajar en modo SoloCartaMasPagos o CustomerAndFood ya que falta por ejemplo la información de los comentarios, los suplementos, etc...
        /// </summary>
        SoloCobroComandas,
    }
}
