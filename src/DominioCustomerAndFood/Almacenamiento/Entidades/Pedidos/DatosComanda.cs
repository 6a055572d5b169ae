/*
 * Serializable order for one table and room: its lines, its payments, the order total, the
 * discount, surcharge and tip amounts with a flag beside discount and surcharge, and an invoice
 * email.
 */
using System;
using System.Collections.Generic;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [Serializable()]
    public class DatosComanda
    {
        public Int32 Mesa { get; set; }
        public Int32 Salon { get; set; }
        public EnumEstadoLineaComanda Estado { get; set; }
        /// <summary>
        /// Entries are typed by interface, so Json.NET needs a type name per entry to rebuild them,
        /// such as the one TypeNameHandling.Auto writes.
        /// </summary>
        public List<IDatosComandaLinea> Lineas { get; set; }
        public List<DatosComandaPago> Pagos { get; set; }
        public double TotalComanda { get; set; }
        public double Descuento { get; set; }
        public Boolean DescuentoEsPorcentaje { get; set; }
        public double Recargo { get; set; }
        public Boolean RecargoEsProcentaje { get; set; }
        public double Propina { get; set; }
        public String EmailEnvioFactura { get; set; }

        /// <summary>
        /// Both lists start empty and the email starts empty rather than null, so a fresh order can
        /// be iterated and concatenated without null checks.
        /// </summary>
        public DatosComanda()
        {
            Lineas = new List<IDatosComandaLinea>();
            Pagos = new List<DatosComandaPago>();
            EmailEnvioFactura = "";
        }
    }
}
