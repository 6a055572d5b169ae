/*
 * Places the app in the establishment by local, salon, table, user and article profile codes, with
 * its payment terminals and salons; Serializable here covers the server fields of the other part
 * too.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
{
    [Serializable()]
    public partial class DatosConfiguracionConexionEstablecimiento
    {
        public String CodigoLocal { get; set; }
        public Int32 CodigoSalon { get; set; }
        public Int32 CodigoMesa { get; set; }
        public Int32 CodigoUsuarioEstablecimiento { get; set; }
        public Int32 CodigoPerfilArticulos { get; set; }
        public List<DatosConfiguracionTerminalCobroEstablecimiento> TerminalesDeCobro { get; set; }
        public String CodigoTerminalCobroSeleccionado { get; set; }
        public List<DatosConfiguracionSalonEstablecimiento> Salones { get; set; }
    }
}
