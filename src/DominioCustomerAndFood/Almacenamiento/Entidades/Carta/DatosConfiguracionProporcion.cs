/*
 * A portion of an article with a string code, its own prices, and an optional supplement profile
 * that can differ from the article's.
 */
namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionProporcion
    {
        public string Codigo { get; set; }
        public string Descripcion { get; set; }
        public double Precio { get; set; }
        public double PrecioOferta { get; set; }
        public double Descuento { get; set; }

        public DatosConfiguracionPerfilAgrupacionesSuplementos PerfilAgrupacionesSuplementos { get; set; }
    }
}
