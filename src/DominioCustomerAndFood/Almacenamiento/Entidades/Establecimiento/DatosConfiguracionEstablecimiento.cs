/*
 * Establishment details: identity and contact fields, two Uri-typed web addresses, a string photo
 * path, and coordinates with a radius named in metres. Unlike the menu entities, it has no
 * Serializable attribute.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
{
    public class DatosConfiguracionEstablecimiento
    {
        public string Nombre { get; set; }
        public string RazonSocial { get; set; }
        public string Direccion { get; set; }
        public string Nif { get; set; }
        public string TelefonoContacto { get; set; }
        public string EmailContacto { get; set; }
        public Uri Url_WebEstablecimiento { get; set; }
        public Uri Url_CondicionesCompra { get; set; }
        public string Url_FotoPortada { get; set; }
        public double Latitud { get; set; }
        public double Longitud { get; set; }
        public int RadioPermitidoEnMetros { get; set; }
    }
}
