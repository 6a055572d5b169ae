/*
 * Serializable order line with an item's codes and descriptions for line type, account, status,
 * family, subfamily, family group and parent item. It also holds quantity, unit price, take-away
 * and table fields as strings, comment data, two amounts and an offers flag. No member computes
 * anything; every value is set from outside.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Carta;
using System;

namespace DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
{
    [Serializable()]
    public class DatosComandaLinea
    {
        /// <summary>
        /// Indice is backed by this explicit field through a plain getter and setter; nothing is
        /// validated and no side effect runs when it changes.
        /// </summary>
        private Int32 indice;
        public Int32 Indice
        {
            get
            {
                return indice;
            }
            set
            {
                indice = value;
            }
        }

        public Int32 Id { set; get; }
        public Int64 IdBdp { set; get; }
        public String CodigoTipoLinea { set; get; }
        public String DescripcionTipoLinea { set; get; }
        public String CodigoPago { set; get; }
        public String CodigoCuenta { set; get; }
        public String DescripcionCuenta { set; get; }
        public String CodigoSituacion { set; get; }
        public String DescripcionSituacion { set; get; }
        public String EditadoPor { set; get; }
        public String CodigoArticulo { set; get; }
        public String CodigoArticuloPadre { set; get; }
        public String[] CodigoColor { set; get; }
        public String CodigoSubFamilia { set; get; }
        public String DescripcionSubFamilia { set; get; }
        public String CodigoFamilia { set; get; }
        public String DescripcionFamilia { set; get; }
        public String CodigoGrupoFamilia { set; get; }
        public String DescripcionGrupoFamilia { set; get; }
        public String DescripcionArticulo { set; get; }
        public String Secuencia { set; get; }
        /// <summary>
        /// Units, unit price and take-away are text while ImporteTotal and ImporteBonificado are
        /// doubles, so arithmetic must parse these strings first and decide what an empty or
        /// non-numeric value means.
        /// </summary>
        public String Unidades { set; get; }
        public String PrecioUnitario { set; get; }
        public String ParaLlevar { set; get; }
        public String IdMesaLogica { set; get; }
        public String Comentario { set; get; }
        public Int32 TipoComentario { set; get; }
        public Double ImporteTotal { set; get; }
        public Double ImporteBonificado { set; get; }
        public Boolean HayOfertas { set; get; }

        public TiposComandaExterior TipoComandaExterior { get; set; }

        /// <summary>
        /// CodigoColor starts as a zero-length array so a new line can be enumerated without a null
        /// check; every string field still starts null.
        /// </summary>
        public DatosComandaLinea()
        {
            CodigoColor = new String[0];
            HayOfertas = false;
        }
    }
}
