/*
 * Server connection data for the establishment: host or DNS name, port, credentials, employee and
 * terminal codes, and whether the connection is secure.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
{
    public partial class DatosConfiguracionConexionEstablecimiento
    {
        public string IpDns { get; set; }
        public int Puerto { get; set; }
        public string Usuario { get; set; }
        public string Password { get; set; }
        public int EmpleadoID { get; set; }
        public int CodigoTerminal { get; set; }
        public bool EsConexionSegura { get; set; }
    }
}
