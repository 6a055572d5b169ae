/*
 * Serializable set of startup switches: flags for simulation mode and simulated UWP detection, for
 * whether order data, app settings and the order from a file are initialized, plus a capture
 * language and a background image path.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.App
{
    [Serializable()]
    public partial class DatosControlInicioAplicacion
    {
        public Boolean InicioAppEsSimulacion { get; set; }
        public Boolean InicializarDatosComanda { get; set; }
        public Boolean InicializarConfiguracionesApp { get; set; }
        public Boolean InicializarComandaDesdeFichero { get; set; }
        public String InicializarIdiomaCaptura { get; set; }
        public String RutaFicheroImagenFondoApp { get; set; }
        public Boolean SimularModoDetectadoUwp { get; set; }
    }
}
