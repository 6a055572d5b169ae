/*
 * Serializable application state that holds the current order, created by the constructor so that
 * its lines and payments lists exist from the start.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using System;

namespace DominioCustomerAndFood.Almacenamiento.Estructuras
{
    [Serializable()]
    public class EstructuraDatosEstadoAplicacion
    {
        public DatosComanda DatosComanda { get; set; }

        public EstructuraDatosEstadoAplicacion()
        {
            DatosComanda = new DatosComanda();
        }
    }
}
