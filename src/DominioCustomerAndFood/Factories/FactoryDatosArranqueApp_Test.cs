/*
 * Builds, in one object initializer, a complete EstructuraConfiguracionArranqueApp filled with
 * fixed demo values: app type and flags, two languages, a start-control cutoff, order options and
 * establishment details. ClienteApi_Demo.GrabarDatosArranqueTestAsync sends this object to the API
 * as its payload.
 */
using DominioCustomerAndFood.Almacenamiento.Entidades.App;
using DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento;
using DominioCustomerAndFood.Almacenamiento.Entidades.Idiomas;
using DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos;
using DominioCustomerAndFood.Almacenamiento.Estructuras;
using DominioCustomerAndFood.Utilidades;
using System;
using System.Collections.Generic;
using BrabeRo.WebLink_Comandos_InOut;

namespace DominioCustomerAndFood.Factories
{
    /// <summary>
    /// Holds no state, and the single static method creates a new object graph on each call, so a
    /// caller may change the result without affecting later calls.
    /// </summary>
    public class FactoryDatosArranqueApp_Test
    {
        public static EstructuraConfiguracionArranqueApp DameEstructuraConfiguracionArranqueAppTest()
        {
            // Test mode and the call-the-waiter button are switched on, and the order setup uses
            // take-away with both split-payment options enabled, so any code reading these flags
            // from this data sees them set; the establishment also gets an allowed radius of 2
            // metres.
            return new EstructuraConfiguracionArranqueApp()
            {
                Aplicacion = new DatosConfiguracionApp()
                {
                    TipoAplicacion = EnumTipoAplicacion.GestionComanda,
                    ModoTestActivado = true,
                    MostrarBotonLlamarAlCamarero = true,
                },
                Idiomas = new DatosConfiguracionIdiomas()
                {

                    Lista =
                        new List<DatosConfiguracionIdioma>()
                        {
                            new DatosConfiguracionIdioma(){
                            // Language codes are the string form of the Guid that
                            // GuidUtils.Int2Guid builds from 1 and 2, not the bare integers, so
                            // anything matching a language against this list must use that same
                            // string form.
                            Codigo=GuidUtils.Int2Guid(1).ToString(),
                            Nombre="Castellano",
                            Ruta_Grafico="https://www.comprarbanderas.es/images/banderas/400/60-espana-sin-escudo_400px.jpg"
                            },
                            new DatosConfiguracionIdioma()
                            {
                            Codigo=GuidUtils.Int2Guid(2).ToString(),
                            Nombre="Català",
                            Ruta_Grafico="https://upload.wikimedia.org/wikipedia/commons/c/ce/Flag_of_Catalonia.svg"
                            }
                        },
                    MostrarDescripcionIdiomas = true,
                },
                ControlInicio = new DatosControlInicioAplicacion()
                {
                    FechaImpedirNuevasComandasHasta = new DateTime(2022, 02, 18, 20, 00, 00, DateTimeKind.Utc)
                },
                Comanda = new DatosConfiguracionComanda()
                {
                    OrderEndType = EnumOrderEndType.Take_away,
                    PermitirPagarPorPartes = true,
                    PermitirPedirPagarPorSeparado = true
                },
                Establecimiento = new DatosConfiguracionEstablecimiento()
                {
                    Nombre = "Establecimiento Test RENVEREL",
                    RazonSocial = "Sociedad S.L.",
                    Direccion = @"c\ abcd Nº1 1-1",
                    Nif = "1111111H",
                    Url_WebEstablecimiento = new Uri("https://www.tienda.example/"),
                    Url_CondicionesCompra = new Uri("https://www.tienda.example/condiciones-de-compra"),
                    Url_FotoPortada = "https://localhost:44317/img/portada-demo.jpg",
                    Latitud=42.4339064,
                    Longitud=1.9291968,
                    RadioPermitidoEnMetros=2
                }
            };
        }
    }
}
