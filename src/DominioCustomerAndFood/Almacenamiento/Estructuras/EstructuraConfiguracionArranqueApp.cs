/*
 * Groups the startup configuration sections: application, languages, order, startup control,
 * establishment and payment gateway. Unlike most types here, it has no Serializable attribute.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.App;
using DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento;
using DominioCustomerAndFood.Almacenamiento.Entidades.Idiomas;
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Entidades.PasarelaDePago;

namespace DominioCustomerAndFood.Almacenamiento.Estructuras
{
    public class EstructuraConfiguracionArranqueApp
    {
        public DatosConfiguracionApp Aplicacion { get; set; }
        public DatosConfiguracionIdiomas Idiomas { get; set; }
        public DatosConfiguracionComanda Comanda { get; set; }
        public DatosControlInicioAplicacion ControlInicio { get; set; }
        public DatosConfiguracionEstablecimiento Establecimiento { get; set; }
        public DatosConfiguracionPasarelaPago PasarelaPago { get; set; }

        /// <summary>
        /// Each of the six sections is created empty, so a structure built before any data is
        /// loaded can still be read without null checks.
        /// </summary>
        public EstructuraConfiguracionArranqueApp()
        {
            Aplicacion = new DatosConfiguracionApp();
            Idiomas = new DatosConfiguracionIdiomas();
            Comanda = new DatosConfiguracionComanda();
            ControlInicio = new DatosControlInicioAplicacion();
            Establecimiento = new DatosConfiguracionEstablecimiento();
            PasarelaPago = new DatosConfiguracionPasarelaPago();
        }
    }
}
