/*
 * A comment attached to an order line, kept as a decimal code and a description.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [System.Serializable]
    public class DatosComandaLineaComentario
    {
        public decimal Codigo { get; set; }
        public string Descripcion { get; set; }
    }
}
