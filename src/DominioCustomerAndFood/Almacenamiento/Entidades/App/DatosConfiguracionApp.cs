/*
 * On/off flags for the app's buttons and for dark mode; Serializable on this part applies to the
 * whole partial class, the Modos part included.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.App
{
    [Serializable()]
    public partial class DatosConfiguracionApp
    {
        public bool VerBotonRedireccionPanelEstablecimiento { get; set; }
        public bool VerBotonNavigationBarSuperior { get; set; }
        public bool VerBotonNavigationTabBottom { get; set; }
        public bool VerBotonLibreServicio { get; set; }
        public bool VerBotonAvisarCamarero { get; set; }
        public bool VerBotonPagarComanda { get; set; }
        public bool VerBotonPagarComandaEnCaja { get; set; }
        public bool VerBotonPagarComandaPasarela { get; set; }
        public bool VerBotonPagarDirectamente { get; set; }
        public bool VerBotonPantallaIdiomas { get; set; }
        public bool VerBotonIrPantallaPrincipal { get; set; }
        /// <summary>
        /// Dark mode is set per page: start page, menu, payment pages and product search each have
        /// their own flag.
        /// </summary>
        public bool VerModoOscuroEnPaginaDeInicio { get; set; }
        public bool VerModoOscuroEnPaginaCarta { get; set; }
        public bool VerModoOscuroEnPaginasPago { get; set; }
        public bool VerModoOscuroEnBuscadorDeProductos { get; set; }
    }
}
