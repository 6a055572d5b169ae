/*
 * Serializable wrapper pairing an order article line with its parent line id, its child lines, a
 * state, a support id and a device id. There is no constructor, so LineasHijo starts null.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [Serializable()]
    public class DatosComandaLineaPedido
    {
        public ArticuloLineaComanda Linea { get; set; }
        public Int32 IdLineaPadre { get; set; }
        public List<IDatosComandaLinea> LineasHijo { get; set; }    
        public EnumEstadoLineaComanda Estado { get; set; }
        public Int64 IdSoporte { get; set; }
        public String IdDispositivo { get; set; }
    }
}
