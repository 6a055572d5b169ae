/*
 * An allergen entry with a decimal code, a name and an icon string, marked serializable.
 */
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Carta
{
    [System.Serializable]
    public class DatosConfiguracionAlergeno
    {
        public decimal Codigo { get; set; }
        public string Nombre { get; set; }
        public string Icono { get; set; }
    }
}
