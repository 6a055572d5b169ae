/*
 * Holds every group of UI text resources for the app and passes a language change to all of them.
 * Each group is created in the constructor, so none is null. CargarTraducciones hands the same
 * lookup and language code to each group in a fixed order. What a group does with them lives in
 * that group's own CargarTraducciones.
 */
using DominioCustomerAndFood.Configuraciones.Traducciones;

namespace DominioCustomerAndFood.Recursos
{
    public class RecursosApp : IRecursosTraducidos
    {
        public RecursosGenerales Generales { get; }
        public RecursosCarta Carta { get; }
        public RecursosAsistenteVirtual AsistenteVirtual { get; }
        public RecursosNavegacion Navegacion { get; }
        public RecursosBuscador Buscador { get; }
        public RecursosComanda Comanda { get; }
        public RecursosFormasDePago FormasDePago { get; }
        public RecursosConexion Conexiones { get; }
        public RecursosGlobalizacion Globalizacion { get; }
        public RecursosPasarelaDePago PasarelaDePago { get; }
        public RecursosGeolocalizacion Geolocalizacion { get; }

        public RecursosApp()
        {
            Generales = new RecursosGenerales();
            Carta = new RecursosCarta();
            AsistenteVirtual = new RecursosAsistenteVirtual();
            Navegacion = new RecursosNavegacion();
            Buscador = new RecursosBuscador();
            Comanda = new RecursosComanda();
            FormasDePago = new RecursosFormasDePago();
            Conexiones = new RecursosConexion();
            Globalizacion = new RecursosGlobalizacion();
            PasarelaDePago = new RecursosPasarelaDePago();
            Geolocalizacion = new RecursosGeolocalizacion();
        }

        /// <summary>
        /// config must be non-null for groups that query it, such as RecursosBuscador. Because
        /// ConfiguracionTraducciones factories can return null, the caller needs a real instance
        /// first. For RecursosBuscador, a later call with another language starts from the texts
        /// the previous call left, not from the built-in defaults.
        /// </summary>
        public void CargarTraducciones(ConfiguracionTraducciones config, string codigoIdioma)
        {
            Generales.CargarTraducciones(config, codigoIdioma);
            Carta.CargarTraducciones(config, codigoIdioma);
            AsistenteVirtual.CargarTraducciones(config, codigoIdioma);
            Navegacion.CargarTraducciones(config, codigoIdioma);
            Buscador.CargarTraducciones(config, codigoIdioma);
            Comanda.CargarTraducciones(config, codigoIdioma);
            FormasDePago.CargarTraducciones(config, codigoIdioma);
            Conexiones.CargarTraducciones(config, codigoIdioma);
            Globalizacion.CargarTraducciones(config, codigoIdioma);
            PasarelaDePago.CargarTraducciones(config, codigoIdioma);
            Geolocalizacion.CargarTraducciones(config, codigoIdioma);
        }
    }
}
