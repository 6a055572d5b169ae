/*
 * Serializable upload response carrying the base URL of the images.
 */
using System;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable()]
    public class RespuestaSubirImagenes
    {
        public String UrlBase { get; set; }
    }
}
