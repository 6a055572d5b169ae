/*
 * A department placed in the menu tree through IDatosConfiguracionEntidadDeCarta, with a string
 * code, a name and an image path.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionDepartamento : IDatosConfiguracionEntidadDeCarta
    {
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public string RutaImagen { get; set; }
    }
}
