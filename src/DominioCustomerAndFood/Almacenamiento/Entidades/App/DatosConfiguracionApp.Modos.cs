/*
 * Derives what the app may do from TipoAplicacion alone, and gives DatosControlInicioAplicacion a
 * fixed default for the date that blocks new comandas.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.App
{
    public partial class DatosConfiguracionApp
    {
        public EnumTipoAplicacion TipoAplicacion { get; set; }

        public bool ModoTestActivado { get; set; }

        public bool MostrarBotonLlamarAlCamarero { get; set; }

        /// <summary>
        /// Example: SoloCobroComandas is read-only here yet false for PermitirModoSoloLectura, true
        /// for PermitirPagos and false for PermitirComandas.
        /// </summary>
        public bool ModoSoloLectura {
            get { return TipoAplicacion == EnumTipoAplicacion.SoloCarta || TipoAplicacion == EnumTipoAplicacion.SoloCartaMasPagos || TipoAplicacion == EnumTipoAplicacion.SoloCobroComandas; }
        }

        public bool PermitirModoSoloLectura
        {
            get { return TipoAplicacion != EnumTipoAplicacion.SoloCobroComandas; }
        }

        public bool PermitirPagos
        {
            get { return TipoAplicacion == EnumTipoAplicacion.SoloCartaMasPagos || TipoAplicacion == EnumTipoAplicacion.SoloCobroComandas || TipoAplicacion == EnumTipoAplicacion.CustomerAndFood; }
        }

        /// <summary>
        /// CustomerAndFood is the only type that allows both comandas and payments.
        /// </summary>
        public bool PermitirComandas
        {
            get { return TipoAplicacion == EnumTipoAplicacion.GestionComanda || TipoAplicacion == EnumTipoAplicacion.CustomerAndFood; }
        }
    }

    public partial class DatosControlInicioAplicacion
    {
        /// <summary>
        /// Get-only with an initializer, so it never changes; the constructor copies it into
        /// FechaImpedirNuevasComandasHasta as the starting value.
        /// </summary>
        public DateTime FechaImpedirNuevasComandasHasta_PorDefecto { get; } = new DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc);

        public DateTime FechaImpedirNuevasComandasHasta { get; set; }
        public bool ModoSoloCartaSiImpedirNuevasComandas { get; set; }

        public DatosControlInicioAplicacion()
        {
            FechaImpedirNuevasComandasHasta = FechaImpedirNuevasComandasHasta_PorDefecto;
            ModoSoloCartaSiImpedirNuevasComandas = false;
        }
    }
}
