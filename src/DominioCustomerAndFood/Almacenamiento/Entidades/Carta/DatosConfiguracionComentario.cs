/*
 * A comment modifier with a decimal code and a name, implementing
 * IDatosConfiguracionModificadorArticulo.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionComentario : IDatosConfiguracionModificadorArticulo
    {
        public decimal Codigo { get; set; }
        public string Nombre { get; set; }
    }
}
