/*
 * Holds three boolean settings for a comanda; the class is serializable, and each flag defaults to
 * false until set.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [Serializable()]
    public partial class DatosConfiguracionComanda
    {
        public Boolean MostrarTituloArticulosComanda { get; set; }
        public Boolean MostrarAlertaNuevoArticuloEnComanda { get; set; }
        public Boolean UsarNombreEnComanda { get; set; }
    }
}
