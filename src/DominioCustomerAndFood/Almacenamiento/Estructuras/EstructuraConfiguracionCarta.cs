/*
 * Serializable menu configuration pairing the menu data with the menu search settings. The
 * constructor creates both, so neither property starts null.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Buscador;
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using System;

namespace DominioCustomerAndFood.Almacenamiento.Estructuras
{
    [Serializable()]
    public class EstructuraConfiguracionCarta
    {
        public DatosConfiguracionCarta DatosConfiguracionCarta { get; set; }
        public DatosConfiguracionBuscadorCarta DatosConfiguracionBuscador { get; set; }

        public EstructuraConfiguracionCarta()
        {
            DatosConfiguracionCarta = new DatosConfiguracionCarta();
            DatosConfiguracionBuscador = new DatosConfiguracionBuscadorCarta();
        }
    }
}
