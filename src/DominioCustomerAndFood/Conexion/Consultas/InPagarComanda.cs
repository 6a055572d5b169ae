/*
 * Request to pay an order: local code, article profile, order end type, the order itself, the
 * amount, card data, OK and KO redirect URIs, a testing flag, a payment method id, a gateway and a
 * separate-payment flag.
 */
using BrabeRo;
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.PasarelaDePago;
using System;

namespace DominioCustomerAndFood.Conexion.Consultas
{
    public class InPagarComanda
    {
        public string CodigoLocal { get; set; }
        public int CodigoPerfilArticulos { get; set; }
        public WebLink_Comandos_InOut.EnumOrderEndType OrderEndType { get; set; }
        public DatosComanda Comanda { get; set; }
        /// <summary>
        /// Importe is decimal while DatosComanda.TotalComanda is double, so comparing the two needs
        /// an explicit conversion.
        /// </summary>
        public decimal Importe { get; set; }
        public DatosTarjeta Tarjeta { get; set; }
        public Uri UrlRedireccion_OK { get; set; }
        public Uri UrlRedireccion_KO { get; set; }
        public bool IsTesting { get; set; }
        public long IdFormaDePagoBDP { get; set; }
        public bool PermitirPedirPagarPorSeparado { get; set; }
        public WebLink_Comandos_InOut.EnumPaymentGatewayType PasarelaDePago { get; set; }
    }

}
