/*
 * Sends and fetches comanda state over WCF net.tcp to each active connection row of the WCF type
 * in the table given to the constructor. CrearCliente turns a row's address into a CocinaClient,
 * returning null instead of throwing, and callers skip the nulls. DameEstadoDeLacomandaAsync asks
 * the monitors one after another and merges their tables into one result, turning a failed monitor
 * into an error header row; EnviarCambioEstado starts one call per monitor without waiting and
 * closes each client when its task ends.
 */
using CapaDatosCocina;
using ClienteWCFMonitores.CocinaWCFClient;
using CapaUtil;
using System;
using System.Data;
using System.Linq;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.Threading.Tasks;
using System.Xml;

namespace ClienteWCFMonitores
{
    public class EmisorWCFMonitores : IDisposable
    {
        /// <summary>
        /// CrearCliente appends this port to any address written without a colon.
        /// </summary>
        public const int PUERTO_COCINA_DEFAULT = 9013;

        private readonly DsConfigCocina.ConexionesDataTable mDtConexiones;
        private readonly ILog mlog;

        public EmisorWCFMonitores(DsConfigCocina.ConexionesDataTable dtConexiones, ILog log)
        {
            mDtConexiones = dtConexiones;
            // A null log is replaced by LogEnNULL, so the rest of the class calls mlog without
            // null checks.
            mlog = log ?? new LogEnNULL();
        }

        public void Dispose()
        {
        }

        private DataRow[] DameConexionesActivas()
        {
            // Picks rows whose TipoConexion equals the int of WCFComunicacionEstado and whose
            // Activa is true; with none it returns an empty array, so Activo is false and both
            // loops run zero times.
            return mDtConexiones.Select(string.Format("TipoConexion = {0} AND Activa = true", (int)ClsMonitorCocina.TipoConexion.WCFComunicacionEstado));
        }


        /// <summary>
        /// Both failure paths log and return null, so callers check for null instead of catching;
        /// the client comes back unopened.
        /// </summary>
        public static ClienteWCFMonitores.CocinaWCFClient.CocinaClient CrearCliente(string Direccion, ILog log)
        {
            EndpointAddress adre;
            try
            {
                if (!Direccion.Contains(":"))
                    Direccion = Direccion + ":" + PUERTO_COCINA_DEFAULT.ToString("0");
                Direccion = "net.tcp://" + Direccion;
                adre = new EndpointAddress(Direccion);
            }
            catch (Exception ex)
            {

                log.AnyadirMensaje("Error en el nombre del host '{0}': {1} ", Direccion, ex.Message);
                return null;
            }

            try
            {
                NetTcpBinding ntb = new NetTcpBinding();
                // 67108864 bytes is 64 MiB; with buffered transfer WCF needs MaxBufferSize equal
                // to MaxReceivedMessageSize, so change them together.
                ntb.MaxReceivedMessageSize = 67108864;
                ntb.MaxBufferSize = 67108864;
                ntb.MaxBufferPoolSize = 67108864;
                // Each stage gives up after 3 seconds, which bounds how long one unreachable
                // monitor holds a caller per stage.
                ntb.ReceiveTimeout = new TimeSpan(0, 0, 3);
                ntb.OpenTimeout = new TimeSpan(0, 0, 3);
                ntb.SendTimeout = new TimeSpan(0, 0, 3);
                ntb.CloseTimeout = new TimeSpan(0, 0, 3);
                ntb.ReaderQuotas = new XmlDictionaryReaderQuotas() { MaxArrayLength = 67108864 };
                ntb.Security.Mode = SecurityMode.None;

                return new CocinaClient(ntb, adre);
            }
            catch (Exception ex)
            {
                log.AnyadirMensaje("Error al crear la conexión con {0}: {1} ", Direccion, ex.Message);
                return null;
            }
        }


        public bool ProbarConexion(string Nomserver)
        {
            try
            {
                CocinaClient cli = CrearCliente(Nomserver, mlog);
                if (cli == null)
                    return false;
                // Opening and closing is the whole test; a null client or any exception gives
                // false, and both outcomes are logged.
                cli.Open();
                cli.Close();
            }
            catch (Exception ex)
            {
                mlog.AnyadirMensaje("No es posible conectar con '{0}': {1}", Nomserver, ex.Message);
                return false;
            }

            mlog.AnyadirMensaje("conexion establecida con '{0}'", Nomserver);
            return true;
        }

        public bool Activo
        {
            get
            {
                // Runs the Select on every read, so it reflects the table as it is now.
                var ar = DameConexionesActivas();
                return (ar.Length > 0);
            }
        }

        public async Task<DsEmisionCocina> DameEstadoDeLacomandaAsync(int numComanda, int codTerminal)
        {
            var dsResult = new DsEmisionCocina();

            // Monitors are awaited one at a time, so a dead one delays the rest by up to its
            // timeouts.
            foreach (DsConfigCocina.ConexionesRow drConexion in DameConexionesActivas())
            {
                CocinaClient cli = CrearCliente(drConexion.Direccion, mlog);

                if (cli == null)
                    continue;

                try
                {
                    var dsTemp = await cli.DameEstadoComandaAsync(numComanda, codTerminal);

                    // Merge adds each monitor's rows to the same five tables of dsResult, so with
                    // two monitors the result holds the rows of both.
                    dsResult.Cabecera.Merge(dsTemp.Cabecera);
                    dsResult.Niveles.Merge(dsTemp.Niveles);
                    dsResult.Lineas.Merge(dsTemp.Lineas);
                    dsResult.SubLineas.Merge(dsTemp.SubLineas);
                    dsResult.SubSubLineas.Merge(dsTemp.SubSubLineas);
                }
                catch (Exception ex)
                {
                    // A failed monitor still leaves a header row whose first value is its
                    // Descripcion plus an error marker, with zero numbers, empty strings and
                    // FechaMinima dates.
                    dsResult.Cabecera.AddCabeceraRow(drConexion.Descripcion + " -> #Error Conexión#", numComanda, codTerminal, 0, 0, "", "", 0, 0, zSQL.FechaMinima(), 0, zSQL.FechaMinima(), zSQL.FechaMinima());
                }
                finally
                {
                    // Close can throw on a faulted channel, so Abort follows, and its own
                    // exceptions are swallowed.
                    try { cli.Close(); } catch { try { cli.Abort(); } catch { } }
                }


            }
            return dsResult;
        }

        /// <summary>
        /// Returns as soon as every call has started; nothing observes whether a call succeeded,
        /// and exceptions while starting one are swallowed.
        /// </summary>
        public void EnviarCambioEstado(DsMonitorCocina.ComandasLineasRow drlineaEstado)
        {

            foreach (DsConfigCocina.ConexionesRow drConexion in DameConexionesActivas())
            {
                try
                {
                    CocinaClient cli = CrearCliente(drConexion.Direccion, mlog);

                    if (cli == null)
                        continue;

                    // Row fields go through Convert.ToInt32 and EstadoLinea is cast straight to
                    // EstadosLineaComandaMonitorCocina.
                    var tarea = cli.SetEstadoLineaAsync(Convert.ToInt32(drlineaEstado.Num_Comanda),
                                            Convert.ToInt32(drlineaEstado.Terminal),
                                            Convert.ToInt32(drlineaEstado.Linea),
                                            Convert.ToInt32(drlineaEstado.LineaMenu),
                                            (EstadosLineaComandaMonitorCocina)drlineaEstado.EstadoLinea,
                                            drlineaEstado.MinutosDesdeAltaHastaPasado);
                    // The client is closed, or aborted, when the task ends, whether or not the
                    // call failed.
                    tarea.ContinueWith(_ => { try { cli.Close(); } catch { try { cli.Abort(); } catch { } } });
                }
                catch (Exception ex)
                {
                }
            }
        }
    }
}
