/*
 * Client flags for showing the language list and the flags; Serializable covers the Lista part
 * too.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Idiomas
{
    [Serializable()]
    public partial class DatosConfiguracionIdiomas
    {
        public Boolean VerListaDeIdiomasEnCliente { get; set; }
        public Boolean VerBanderasEnLosIdiomasDelCliente { get; set; }
    }
}
