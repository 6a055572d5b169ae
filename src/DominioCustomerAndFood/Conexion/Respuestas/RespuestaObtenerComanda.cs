/*
 * Carries the result of fetching a table's order: the order data and a state. A helper maps each
 * state to user text from RecursosApp, giving an empty string on success.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Transporte;
using DominioCustomerAndFood.Recursos;
using System;

namespace DominioCustomerAndFood.Conexion.Respuestas
{
    [Serializable]
    public class RespuestaObtenerComanda
    {
        /// <summary>
        /// With ParametrosDeConexionNoPublicados at -1, value 0 is ProcesadoCorrectamente, which is
        /// what an unset state reads as. LicenciaDemo, MesaConSubmesas and ComandaConRecargoDeMesa
        /// have no counterpart in RespuestaGuardarComanda.DameEnumEstadoProceso and become
        /// Desconocido there.
        /// </summary>
        public enum EnumEstadoProceso
        {
            ParametrosDeConexionNoPublicados = -1,
            ProcesadoCorrectamente = 0,
            ComandaNoEditable = 1,
            ComandaNoAccesible = 2,
            LicenciaDemo = 3,
            MesaConSubmesas = 4,
            ComandaConRecargoDeMesa=5,
        }

        /// <summary>
        /// Order data unpacked with the reply; read it together with EstadoProceso.
        /// </summary>
        public DatosComanda Comanda { get; set; }
        public EnumEstadoProceso EstadoProceso { get; set; }

        /// <summary>
        /// Every member has a case. LicenciaDemo uses the same fixed Spanish text as the save
        /// reply's demo message, and a value outside the enum returns empty.
        /// </summary>
        public static string DameMensajeError(EnumEstadoProceso estadoProceso, RecursosApp Recursos)
        {
            string resultadoMensaje = "";
            switch (estadoProceso)
            {
                case EnumEstadoProceso.ProcesadoCorrectamente:
                    resultadoMensaje = "";
                    break;

                case EnumEstadoProceso.ComandaNoEditable:
                    resultadoMensaje = Recursos.Comanda.TextoComandaNoEditable;
                    break;

                case EnumEstadoProceso.ComandaNoAccesible:
                    resultadoMensaje = Recursos.Comanda.TextoComandaNoAccesible;
                    break;

                case EnumEstadoProceso.ParametrosDeConexionNoPublicados:
                    resultadoMensaje = Recursos.Conexiones.ParametrosDeConexionNoPublicados;
                    break;
                case EnumEstadoProceso.LicenciaDemo:
                    resultadoMensaje = "En versión demostración solo se permite abrir la mesa 1 del salón 1";
                    break;
                case EnumEstadoProceso.MesaConSubmesas:
                    resultadoMensaje = Recursos.Comanda.ErrorMesasConSumbmesas;
                    break;

                case EnumEstadoProceso.ComandaConRecargoDeMesa:
                    resultadoMensaje = Recursos.Comanda.ErrorMesasConRecargo;
                    break;

            }
            return resultadoMensaje;
        }
    }
}
