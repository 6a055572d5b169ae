#pragma warning disable RedundantOverriddenMember
#pragma warning disable RedundantEmptyFinalizer
#pragma warning disable RedundantNameQualifier
#pragma warning disable FieldCanBeMadeReadOnly.Global
#pragma warning disable BaseMethodCallWithDefaultParameter
#pragma warning disable RedundantUsingDirective
#pragma warning disable ConvertIfStatementToNullCoalescingExpression
using CapaDatos;
using CapaDatosProcesos;
using CapaUtil;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using ServidorJalsavelnda;
using System;
using System.Collections.Generic;
using System.Data;
using System.Runtime.CompilerServices;

public class ComandaBuilder
{
    private zClsBloqueo _bloqueo;
    private LedgerEntry ledger;
    private int codigoTerminal;
    private ModTiposTpv.TiposComanda tipoComanda;

    private zClsBloqueo Bloqueo
    {
        get { return _bloqueo; }
        [MethodImpl(MethodImplOptions.Synchronized)]
        set { _bloqueo = value; }
    }

    public int TicketCount { get; }

    public int ItemCount { get; }

    private string CrearComandaConComandaControlButtonPanel(ComandaControlButtonPanel x)
    {
        string result;
        if (x.Items.Count < 1)
        {
            result = "";
        }
        else
        {
            DataSet dataSet = new DataSet();
            DataTable dataTable = new DataTable("Comandas_Cabecera");
            dataTable.Columns.Add(new DataColumn("Total_Comanda", typeof(decimal)));
            dataTable.Columns.Add(new DataColumn("Total_Bultos", typeof(decimal)));
            DataTable dataTable2 = new DataTable("Comandas_Lineas");
            dataTable2.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("PLU", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Precio", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Dto1_Pct", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Suplemento", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Total_Linea", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Unidades", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("Submesa", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("CodMenuAsociado", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("NumProporcion", typeof(decimal)));
            dataTable2.Columns.Add(new DataColumn("EsProporcion", typeof(bool)));
            DataTable dataTable3 = new DataTable("Comandas_Comentarios");
            dataTable3.Columns.Add(new DataColumn("Linea_Comandas", typeof(decimal)));
            dataTable3.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            dataTable3.Columns.Add(new DataColumn("Codigo", typeof(decimal)));
            dataTable3.Columns.Add(new DataColumn("Descripcion", typeof(string)));
            DataTable dataTable4 = new DataTable("Comandas_Suplementos");
            dataTable4.Columns.Add(new DataColumn("Linea_Comandas", typeof(decimal)));
            dataTable4.Columns.Add(new DataColumn("Linea_Desglose", typeof(decimal)));
            dataTable4.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            dataTable4.Columns.Add(new DataColumn("PLU", typeof(decimal)));
            dataTable4.Columns.Add(new DataColumn("Descripcion", typeof(string)));
            dataTable4.Columns.Add(new DataColumn("Precio", typeof(decimal)));
            dataTable4.Columns.Add(new DataColumn("Unidades", typeof(decimal)));
            DataRow dataRow = dataTable.NewRow();
            dataRow["Total_Comanda"] = x.TotalComanda;
            dataRow["Total_Bultos"] = x.ContadorDeArticulosEnComanda;
            dataTable.Rows.Add(dataRow);
            List<LineaComandaDataTemplate> list = new List<LineaComandaDataTemplate>();
            checked
            {
                foreach (CapaDatosProcesos.WebSocketServer_API.WS_ControlButtonPanelItem panelItem in x.Items)
                {
                    LineaComandaDataTemplate item = (LineaComandaDataTemplate)panelItem;
                    list.Add(item);
                }

                Dictionary<DataRow, List<AmountTotals>> dictionary = new Dictionary<DataRow, List<AmountTotals>>();
                foreach (LineaComandaDataTemplate lineaComandaDataTemplate in list)
                {
                    if (lineaComandaDataTemplate.PrecioDeArticulo < 0M || lineaComandaDataTemplate.TotalLinia < 0M)
                    {
                        continue;
                    }

                    DataRow dataRow2 = dataTable2.NewRow();
                    dataRow2["Linea"] = lineaComandaDataTemplate.IdLinia;
                    dataRow2["PLU"] = lineaComandaDataTemplate.CodigoArticulo;
                    dataRow2["Precio"] = lineaComandaDataTemplate.PrecioDeArticulo;
                    dataRow2["Dto1_Pct"] = lineaComandaDataTemplate.PorcentajeDescuentoDeLinea;
                    dataRow2["Suplemento"] = lineaComandaDataTemplate.TotalSuplementos;
                    dataRow2["Total_Linea"] = lineaComandaDataTemplate.TotalLinia;
                    dataRow2["Unidades"] = lineaComandaDataTemplate.UnidadesLinia;
                    dataRow2["Submesa"] = 1;
                    dataRow2["CodMenuAsociado"] = lineaComandaDataTemplate.CodigoMenuAsociado;
                    dataRow2["NumProporcion"] = lineaComandaDataTemplate.NumProporcion;
                    dataRow2["EsProporcion"] = lineaComandaDataTemplate.EsProporcion;
                    dataTable2.Rows.Add(dataRow2);
                    int num = 1;
                    if (lineaComandaDataTemplate.CodigoMenuAsociado == 0M && lineaComandaDataTemplate.ComentarioLibre.Length > 0)
                    {
                        DataRow dataRow3 = dataTable3.NewRow();
                        dataRow3["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(dataRow2["Linea"]);
                        dataRow3["Linea"] = num;
                        dataRow3["Codigo"] = 0;
                        dataRow3["Descripcion"] = lineaComandaDataTemplate.ComentarioLibre;
                        dataTable3.Rows.Add(dataRow3);
                        num++;
                    }

                    if (lineaComandaDataTemplate.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios != null)
                    {
                        foreach (List<ComentarioDataTemplate> list2 in lineaComandaDataTemplate.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios.Values)
                        {
                            foreach (ComentarioDataTemplate comentarioDataTemplate in list2)
                            {
                                DataRow dataRow4 = dataTable3.NewRow();
                                dataRow4["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(dataRow2["Linea"]);
                                dataRow4["Linea"] = num;
                                dataRow4["Codigo"] = comentarioDataTemplate.InternalId;
                                dataRow4["Descripcion"] = comentarioDataTemplate.Descripcion;
                                dataTable3.Rows.Add(dataRow4);
                                num++;
                            }
                        }
                    }

                    int num2 = 1;
                    if (lineaComandaDataTemplate.CodigoMenuAsociado > 0M && lineaComandaDataTemplate.DesgloseDeMenu != null && lineaComandaDataTemplate.DesgloseDeMenu.Count > 0)
                    {
                        List<AmountTotals> list3 = new List<AmountTotals>();
                        int num3 = 1;
                        foreach (PlatoDeMenuEdicionDataTemplate platoDeMenu in lineaComandaDataTemplate.DesgloseDeMenu)
                        {
                            AmountTotals desglose = new AmountTotals(num3, platoDeMenu.CodArticulo, platoDeMenu.GrupoId, platoDeMenu.Descripcion, lineaComandaDataTemplate.UnidadesLinia, platoDeMenu.PrecioSuplementoVisual, platoDeMenu.NivelImpresion);
                            list3.Add(desglose);
                            num3++;
                            if (platoDeMenu.PrecioSuplementoVisual != 0M)
                            {
                                DataRow dataRow5 = dataTable4.NewRow();
                                dataRow5["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(dataRow2["Linea"]);
                                dataRow5["Linea_Desglose"] = desglose.LineaDesglose;
                                dataRow5["Linea"] = num2;
                                dataRow5["PLU"] = desglose.PLU;
                                dataRow5["Descripcion"] = desglose.Descripcion;
                                dataRow5["Precio"] = platoDeMenu.PrecioSuplementoVisual;
                                dataRow5["Unidades"] = desglose.Discount;
                                dataTable4.Rows.Add(dataRow5);
                                num2++;
                            }
                        }

                        dictionary.Add(dataRow2, list3);
                    }

                    if (lineaComandaDataTemplate.ListaDeSuplementos != null)
                    {
                        foreach (SuplementoDataTemplate suplementoDataTemplate in lineaComandaDataTemplate.ListaDeSuplementos)
                        {
                            DataRow dataRow6 = dataTable4.NewRow();
                            dataRow6["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(dataRow2["Linea"]);
                            dataRow6["Linea_Desglose"] = 0;
                            dataRow6["Linea"] = num2;
                            dataRow6["PLU"] = suplementoDataTemplate.InternalId;
                            dataRow6["Descripcion"] = suplementoDataTemplate.Descripcion;
                            dataRow6["Precio"] = suplementoDataTemplate.Precio;
                            dataRow6["Unidades"] = 1;
                            dataTable4.Rows.Add(dataRow6);
                            num2++;
                        }
                    }
                }

                dataSet.Tables.Add(dataTable);
                dataSet.Tables.Add(dataTable2);
                dataSet.Tables.Add(dataTable3);
                dataSet.Tables.Add(dataTable4);
                return CrearComanda(dataSet, Conversions.ToDecimal(x.Empleado), x.PerfilDeArticulos, dictionary);
            }
        }

        return result;
    }

    private string CrearComanda(DataSet dSAuxiliar, decimal id_Empleado, decimal id_PerfilDeArticulos, Dictionary<DataRow, List<AmountTotals>> ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2)
    {
        bool _existente = false;
        ComandaRecord comanda = ComandaRecord.Recuperar(tipoComanda, ItemCount, TicketCount);
        if (comanda != null)
        {
            _existente = true;
        }
        else
        {
            comanda = new ComandaRecord(true, true, true, true, true, false, false, true, false);
            comanda.Nuevo(new object[] { tipoComanda, ItemCount, TicketCount, ledger.Parametros.Terminal.Codigo });
            comanda.Asigna(RowDefaults.Obtener());
            comanda.Inicializa(RowDefaults.Obtener());
            foreach (object objColumna in comanda.Cabecera.Table.Columns)
            {
                DataColumn dataColumn = (DataColumn)objColumna;
                if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(comanda.Cabecera[dataColumn])))
                {
                    if (dataColumn.DataType == typeof(string))
                    {
                        comanda.Cabecera[dataColumn] = "";
                    }

                    if (dataColumn.DataType == typeof(decimal))
                    {
                        comanda.Cabecera[dataColumn] = 0;
                    }

                    if (dataColumn.DataType == typeof(bool))
                    {
                        comanda.Cabecera[dataColumn] = false;
                    }
                }
            }

            comanda.Cabecera.Fecha = ledger.FechaApertura;
            comanda.Cabecera.Turno = ledger.Turno;
            comanda.Cabecera.Empleado_Apertura = id_Empleado;
            comanda.Cabecera.Empleado_Ultimo = id_Empleado;
            comanda.Cabecera.Mesa = TicketCount;
            comanda.Cabecera.IVA_Incluido = true;
            DataRow[] array = dSAuxiliar.Tables["Comandas_Cabecera"].Select();
            for (int i = 0; i < array.Length; i++)
            {
                DataRow dataRow = array[i];
                comanda.Cabecera.Total_Bultos = Conversions.ToDecimal(dataRow["Total_Bultos"]);
                break;
            }

            comanda.Cabecera.Jalsavelnda = true;
            comanda.Cabecera.Weblink = 1;
            comanda.Cabecera.Tipo_Comanda_Weblink = 1;
            if (tipoComanda == ModTiposTpv.TiposComanda.Jalsavelnda)
            {
                comanda.Cabecera.Estado = 0;
            }
            else
            {
                comanda.Cabecera.Estado = 1;
            }
        }

        bool modoCocinaSeleccionados = false;
        lock (ledger.Datos)
        {
            ledger.Datos.AgregarComanda(comanda);
            DataRow[] array2 = dSAuxiliar.Tables["Comandas_Lineas"].Select();
            checked
            {
                for (int j = 0; j < array2.Length; j++)
                {
                    DataRow dataRow2 = array2[j];
                    decimal d = Conversions.ToDecimal(dataRow2["PLU"]);
                    DsPerfilesTpv.Tpv_ArticulosPerfilRow despot = ledger.Parametros.BuscarArticuloPerfil(d, id_PerfilDeArticulos);
                    DsParametrosTpv.Tpv_ArticulosRow ths = ledger.Parametros.BuscarArticulo(d);
                    if (despot != null || ths != null)
                    {
                        DsComandas.Comandas_LineasRow lINEAS = (DsComandas.Comandas_LineasRow)comanda.Lin[1].NewRow();
                        foreach (object objColumna in lINEAS.Table.Columns)
                        {
                            DataColumn dataColumn2 = (DataColumn)objColumna;
                            if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(lINEAS[dataColumn2])))
                            {
                                if (dataColumn2.DataType == typeof(string))
                                {
                                    lINEAS[dataColumn2] = "";
                                }

                                if (dataColumn2.DataType == typeof(decimal))
                                {
                                    lINEAS[dataColumn2] = 0;
                                }

                                if (dataColumn2.DataType == typeof(bool))
                                {
                                    lINEAS[dataColumn2] = false;
                                }
                            }
                        }

                        lINEAS.Tipo = comanda.Cabecera.Tipo;
                        lINEAS.Salon_Barra = comanda.Cabecera.Salon_Barra;
                        lINEAS.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                        lINEAS.Terminal = comanda.Cabecera.Terminal;
                        lINEAS.Linea = comanda.Lineas_MaximoValorEntero(1, "") + 1;
                        lINEAS.Es_Proporcion = Conversions.ToBoolean(dataRow2["EsProporcion"]);
                        if (lINEAS.Es_Proporcion)
                        {
                            lINEAS.Numero_Proporcion = Conversions.ToDecimal(dataRow2["NumProporcion"]);
                        }

                        lINEAS.PLU = d;
                        lINEAS.Unidades = Conversions.ToDecimal(dataRow2["Unidades"]);
                        lINEAS.Precio = Conversions.ToDecimal(dataRow2["Precio"]);
                        lINEAS.Dto1_Pct = Conversions.ToDecimal(dataRow2["Dto1_Pct"]);
                        lINEAS.Dto1_De_Pct = true;
                        lINEAS.Suplemento = Conversions.ToDecimal(dataRow2["Suplemento"]);
                        decimal num = lINEAS.Unidades * (lINEAS.Precio + lINEAS.Suplemento);
                        lINEAS.Dto1_Importe = zDecimales.FPrecioParaTotal(num * lINEAS.Dto1_Pct / 100m);
                        lINEAS.Total_Linea = Conversions.ToDecimal(dataRow2["Total_Linea"]);
                        lINEAS.Submesa = Conversions.ToInteger(dataRow2["Submesa"]);
                        decimal num2 = lINEAS.Unidades;
                        decimal num3 = d;
                        int num4 = Conversions.ToInteger(lINEAS.Numero_Proporcion);
                        if (despot != null)
                        {
                            lINEAS.Departamento = despot.Cod_Depto_Venta;
                            if (lINEAS.Es_Proporcion)
                            {
                                string text2;
                                if (num4 == 1)
                                {
                                    if (string.IsNullOrEmpty(despot.Descripcion_Proporcion_1))
                                    {
                                        text2 = despot.Descripcion;
                                    }
                                    else
                                    {
                                        text2 = despot.Descripcion_Proporcion_1;
                                    }

                                    num2 = 1m;
                                    num3 = despot.Cod_Articulo;
                                }
                                else
                                {
                                    string text3 = num4.ToString();
                                    text2 = Conversions.ToString(RuntimeHelpers.GetObjectValue(despot["Descripcion_Proporcion_" + text3]));
                                    if (text2.Length == 0)
                                    {
                                        text2 = despot.Descripcion;
                                    }

                                    num2 = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(despot["Cantidad_Descontar_Proporcion_" + text3]));
                                    num3 = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(despot["PLU_Descontar_Proporcion_" + text3]));
                                }

                                lINEAS.Descripcion = text2;
                                lINEAS.Descripcion_Ticket = text2;
                                lINEAS.Descripcion_Display = text2;
                                lINEAS.Descripcion_Cocina = text2;
                            }
                            else
                            {
                                lINEAS.Descripcion = despot.Descripcion;
                                lINEAS.Descripcion_Ticket = ((despot.Descripcion_Ticket.Length == 0) ? despot.Descripcion : despot.Descripcion_Ticket);
                                lINEAS.Descripcion_Cocina = ((despot.Descripcion_Cocina.Length == 0) ? despot.Descripcion : despot.Descripcion_Cocina);
                                lINEAS.Descripcion_Display = ((despot.Descripcion_Display.Length == 0) ? despot.Descripcion : despot.Descripcion_Display);
                            }

                            if (ledger.IvaIncluido)
                            {
                                lINEAS.Codigo_IVA = despot.Cod_Iva_Venta;
                                lINEAS.IVA = despot.Iva;
                            }

                            lINEAS.No_Imprimir_Ticket_Si_Valor_Cero = despot.No_Imprimir_Ticket_Si_Valor_Cero;
                            lINEAS.Precio_Modificable = despot.Precio_Modificable;
                            lINEAS.Confir_Peso_Importe = despot.Confimacion_Precio;
                            lINEAS.No_Avisar_Si_Precio_O_Unid_Cero = despot.Avisar_Modif_Precio_Peso;
                            lINEAS.UPC = zDecimales.FPrecioAlmacen(despot.UPC * num2);
                            lINEAS.PMC = zDecimales.FPrecioAlmacen(despot.PMC * num2);
                            lINEAS.Tipo_Agrupacion_General = despot.Tipo_Agrupacion_General;
                            lINEAS.Imp_Aux = despot.Impresoras_Aux;
                            lINEAS.Nivel_Impresion = despot.Nivel_Impresion;
                            lINEAS.Producto_Servicio = despot.Producto_Servicio;
                            lINEAS.RegimenIvaForzado = despot.RegimenIvaForzado;
                        }
                        else
                        {
                            if (lINEAS.Es_Proporcion)
                            {
                                string text5;
                                if (num4 == 1)
                                {
                                    if (string.IsNullOrEmpty(ths.Descripcion_Proporcion_1))
                                    {
                                        text5 = ths.Descripcion;
                                    }
                                    else
                                    {
                                        text5 = ths.Descripcion_Proporcion_1;
                                    }

                                    num2 = 1m;
                                    num3 = ths.Codigo;
                                }
                                else
                                {
                                    string text6 = num4.ToString();
                                    text5 = Conversions.ToString(RuntimeHelpers.GetObjectValue(ths["Descripcion_Proporcion_" + text6]));
                                    if (text5.Length == 0)
                                    {
                                        text5 = ths.Descripcion;
                                    }

                                    num2 = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(ths["Cantidad_Descontar_Proporcion_" + text6]));
                                    num3 = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(ths["PLU_Descontar_Proporcion_" + text6]));
                                }

                                lINEAS.Descripcion = text5;
                                lINEAS.Descripcion_Ticket = text5;
                                lINEAS.Descripcion_Display = text5;
                                lINEAS.Descripcion_Cocina = text5;
                            }
                            else
                            {
                                lINEAS.Descripcion = ths.Descripcion;
                                lINEAS.Descripcion_Ticket = ((ths.Descripcion_Ticket.Length == 0) ? ths.Descripcion : ths.Descripcion_Ticket);
                                lINEAS.Descripcion_Cocina = ((ths.Descripcion_Cocina.Length == 0) ? ths.Descripcion : ths.Descripcion_Cocina);
                                lINEAS.Descripcion_Display = ((ths.Descripcion_Display.Length == 0) ? ths.Descripcion : ths.Descripcion_Display);
                            }

                            lINEAS.Departamento = ths.Cod_Depto_Venta;
                            if (ledger.IvaIncluido)
                            {
                                lINEAS.Codigo_IVA = ths.Codigo_IVA_Venta;
                                lINEAS.IVA = ths.Iva;
                            }

                            lINEAS.No_Imprimir_Ticket_Si_Valor_Cero = ths.Es_No_Imprimir_Ticket_Si_Cero;
                            lINEAS.Precio_Modificable = ths.Precio_Modificable;
                            lINEAS.Confir_Peso_Importe = ths.Es_Confirmacion_Precio;
                            lINEAS.No_Avisar_Si_Precio_O_Unid_Cero = ths.Es_Avisar_Modific_Precio_Peso;
                            lINEAS.UPC = zDecimales.FPrecioAlmacen(ths.UPC * num2);
                            lINEAS.PMC = zDecimales.FPrecioAlmacen(ths.PMC * num2);
                            lINEAS.Tipo_Agrupacion_General = ths.Tipo_Agrupacion_General;
                            lINEAS.Imp_Aux = ths.Impresora_Aux;
                            lINEAS.Nivel_Impresion = ths.Nivel_Impresion;
                            lINEAS.Producto_Servicio = ths.Producto_Servicio;
                            lINEAS.RegimenIvaForzado = ths.RegimenIvaForzado;
                        }

                        lINEAS.Empleado = id_Empleado;
                        if (!ledger.IvaIncluido)
                        {
                            lINEAS.Codigo_IVA = ledger.Total;
                            lINEAS.IVA = ledger.TaxAmount;
                        }

                        DateTime now = DateTime.Now;
                        lINEAS.Hora = new DateTime(comanda.Cabecera.Fecha.Year, comanda.Cabecera.Fecha.Month, comanda.Cabecera.Fecha.Day, now.Hour, now.Minute, now.Second);
                        lINEAS.Precio_Teorico_Venta = lINEAS.Precio;
                        lINEAS.Precio_Sin_Invita = lINEAS.Precio;
                        lINEAS.PLU_Descontar_Proporcion = num3;
                        lINEAS.Uds_Proporcion = num2;
                        lINEAS.Uds_Impre_Cocina = 0m;
                        lINEAS.GUID_Item = zGUID.VALOR_NULO;
                        lINEAS.GUID_Descuento = zGUID.VALOR_NULO;
                        if (StringType.StrCmp(Strings.Trim(lINEAS.Descripcion_Cocina), "", false) == 0)
                        {
                            lINEAS.Descripcion_Cocina = lINEAS.Descripcion;
                        }

                        if (StringType.StrCmp(Strings.Trim(lINEAS.Descripcion_Ticket), "", false) == 0)
                        {
                            lINEAS.Descripcion_Ticket = lINEAS.Descripcion;
                        }

                        if (StringType.StrCmp(Strings.Trim(lINEAS.Descripcion_Display), "", false) == 0)
                        {
                            lINEAS.Descripcion_Display = lINEAS.Descripcion;
                        }

                        lINEAS.EmpleadoQueEfectuaLaInvitacion = 0m;
                        comanda.Lin[1].Rows.Add(lINEAS);
                        /*
                        * Cuando son comandas MENUS regenerar desglose en menus.
                        */
                        ModTiposTpv.TiposDesgloseComandas lDesglose = 0;
                        if (ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2.ContainsKey(dataRow2))
                        {
                            decimal cod_Menu_Asociado = Conversions.ToDecimal(dataRow2["CodMenuAsociado"]);
                            MenuRecord menu = new MenuRecord(true, false);
                            if (menu.Leer(new object[] { cod_Menu_Asociado }))
                            {
                                modoCocinaSeleccionados = decimal.Compare(menu.Registro.ModoEnvioCocina, 2m) == 0;
                            }

                            foreach (AmountTotals comandasMenusDataTemplate in ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2[dataRow2])
                            {
                                DsPerfilesTpv.Tpv_ArticulosPerfilRow despot2 = ledger.Parametros.BuscarArticuloPerfil(comandasMenusDataTemplate.PLU, id_PerfilDeArticulos);
                                DsParametrosTpv.Tpv_ArticulosRow ths2 = ledger.Parametros.BuscarArticulo(comandasMenusDataTemplate.PLU);
                                if (!(despot2 == null && ths2 == null))
                                {
                                    string text7 = modoCocinaSeleccionados ? ((despot2 != null) ? despot2.Impresoras_Aux : ths2.Impresora_Aux) : lINEAS.Imp_Aux;
                                    decimal valor = ledger.Parametros.dec_GetAndConfigureObviableEnCocinaID(codigoTerminal, comandasMenusDataTemplate.PLU, id_PerfilDeArticulos);

                                    DsComandas.Comandas_MenusDataTable lin_comandas_menus = (DsComandas.Comandas_MenusDataTable)comanda.Lin[3];
                                    lin_comandas_menus.AddComandas_MenusRow(lINEAS.Tipo, lINEAS.Salon_Barra,
                                        lINEAS.Numero_Referencia, lINEAS.Terminal,
                                            lINEAS.Linea, new decimal(comandasMenusDataTemplate.LineaDesglose), comandasMenusDataTemplate.Subtotal, comandasMenusDataTemplate.PLU,
                                                comandasMenusDataTemplate.Descripcion, comandasMenusDataTemplate.Discount, comandasMenusDataTemplate.Total,
                                                    (despot2 != null) ? despot2.PMC : ths2.PMC, (despot2 != null) ? despot2.UPC : ths2.UPC,
                                                        text7, comandasMenusDataTemplate.Tax, 0m,
                                                            valor, zGUID.VALOR_NULO, false, false, comandasMenusDataTemplate.Descripcion);
                                }
                            }

                            if (modoCocinaSeleccionados)
                            {
                                string text8 = "";
                                DataRow[] array5 = comanda.Lin[3].Select("Imp_Aux <> '' AND Linea_Comanda = " + Conversions.ToString(lINEAS.Linea));
                                for (int k = 0; k < array5.Length; k++)
                                {
                                    DsComandas.Comandas_MenusRow comandas_MenusRow = (DsComandas.Comandas_MenusRow)array5[k];
                                    foreach (char c in comandas_MenusRow.Imp_Aux.ToCharArray())
                                    {
                                        if (!text8.Contains(Conversions.ToString(c)))
                                        {
                                            text8 += Conversions.ToString(c);
                                        }
                                    }
                                }

                                lINEAS.Imp_Aux = text8;
                            }

                            lDesglose = ModTiposTpv.TiposDesgloseComandas.Menu;
                            lINEAS.Codigo_Desglose = Conversions.ToDecimal(dataRow2["CodMenuAsociado"]);
                            lINEAS.Obligatoriedad_Menu = true;
                        }

                        DataRow[] array7 = dSAuxiliar.Tables["Comandas_Comentarios"].Select("Linea_Comandas = " + Conversions.ToString(dataRow2["Linea"]));
                        for (int l = 0; l < array7.Length; l++)
                        {
                            DataRow dataRow3 = array7[l];
                            DsComandas.Comandas_ComentariosRow comentarios = (DsComandas.Comandas_ComentariosRow)comanda.Lin[2].NewRow();
                            foreach (object objColumna in comentarios.Table.Columns)
                            {
                                DataColumn dataColumn3 = (DataColumn)objColumna;
                                if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(comentarios[dataColumn3])))
                                {
                                    if (dataColumn3.DataType == typeof(string))
                                    {
                                        comentarios[dataColumn3] = "";
                                    }

                                    if (dataColumn3.DataType == typeof(decimal))
                                    {
                                        comentarios[dataColumn3] = 0;
                                    }

                                    if (dataColumn3.DataType == typeof(bool))
                                    {
                                        comentarios[dataColumn3] = false;
                                    }
                                }
                            }

                            comentarios.Tipo = comanda.Cabecera.Tipo;
                            comentarios.Salon_Barra = comanda.Cabecera.Salon_Barra;
                            comentarios.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                            comentarios.Terminal = comanda.Cabecera.Terminal;
                            comentarios.Linea_Comandas = lINEAS.Linea;
                            comentarios.Tipo_Desglose = 0m;
                            comentarios.Linea_Desglose = 0m;
                            comentarios.Linea = comanda.Lineas_MaximoValorEntero(2, "Linea") + 1;
                            comentarios.Codigo = Conversions.ToDecimal(dataRow3["Codigo"]);
                            if (comentarios.Codigo > 0m)
                            {
                                comentarios.Descripcion = CommentLookup.Obtener(comentarios.Codigo);
                            }
                            else
                            {
                                comentarios.Descripcion = dataRow3["Descripcion"].ToString();
                            }

                            comentarios.Unidades = lINEAS.Unidades;
                            comentarios.GUID_Item = zGUID.VALOR_NULO;
                            /* Añadimos comentario */
                            comanda.Lin[2].Rows.Add(comentarios);
                            if (lDesglose != ModTiposTpv.TiposDesgloseComandas.Menu)
                            {
                                lDesglose = ModTiposTpv.TiposDesgloseComandas.Modificadores;
                            }

                        }

                        DataRow[] array9 = dSAuxiliar.Tables["Comandas_Suplementos"].Select("Linea_Comandas = " + Conversions.ToString(dataRow2["Linea"]));
                        for (int m = 0; m < array9.Length; m++)
                        {
                            DataRow dataRow4 = array9[m];
                            d = Conversions.ToDecimal(dataRow4["PLU"]);
                            DsPerfilesTpv.Tpv_ArticulosPerfilRow despot3 = ledger.Parametros.BuscarArticuloPerfil(d, id_PerfilDeArticulos);
                            DsParametrosTpv.Tpv_ArticulosRow ths3 = ledger.Parametros.BuscarArticulo(d);
                            if (!(despot3 == null && ths3 == null))
                            {
                                /*
                                 * Cada linea de suplemento
                                 */
                                DsComandas.Comandas_SuplementosRow suplementos = (DsComandas.Comandas_SuplementosRow)comanda.Lin[4].NewRow();
                                foreach (object objColumna in suplementos.Table.Columns)
                                {
                                    DataColumn dataColumn4 = (DataColumn)objColumna;
                                    if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(suplementos[dataColumn4])))
                                    {
                                        if (dataColumn4.DataType == typeof(string))
                                        {
                                            suplementos[dataColumn4] = "";
                                        }

                                        if (dataColumn4.DataType == typeof(decimal))
                                        {
                                            suplementos[dataColumn4] = 0;
                                        }

                                        if (dataColumn4.DataType == typeof(bool))
                                        {
                                            suplementos[dataColumn4] = false;
                                        }
                                    }
                                }

                                suplementos.Tipo = comanda.Cabecera.Tipo;
                                suplementos.Salon_Barra = comanda.Cabecera.Salon_Barra;
                                suplementos.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                                suplementos.Terminal = comanda.Cabecera.Terminal;
                                suplementos.Linea_Comandas = lINEAS.Linea;
                                suplementos.Tipo_Desglose = 0m;
                                suplementos.Linea_Desglose = Conversions.ToDecimal(dataRow4["Linea_Desglose"]);
                                suplementos.Linea = comanda.Lineas_MaximoValorEntero(4, "Linea") + 1;
                                suplementos.PLU = d;
                                suplementos.Descripcion = Conversions.ToString(dataRow4["Descripcion"]);
                                suplementos.Unidades = lINEAS.Unidades;
                                suplementos.Precio = Conversions.ToDecimal(dataRow4["Precio"]);
                                suplementos.Total_Linea = suplementos.Unidades * suplementos.Precio;
                                if (despot3 != null)
                                {
                                    suplementos.Departamento = despot3.Cod_Depto_Venta;
                                    suplementos.Departamento_Principal = despot3.Cod_Depto_Venta;
                                    suplementos.Descripcion_Ticket = despot3.Descripcion_Ticket;
                                    suplementos.Descripcion_Display = despot3.Descripcion_Display;
                                    suplementos.Descripcion_Cocina = despot3.Descripcion_Cocina;
                                    suplementos.Descripcion_Display = despot3.Descripcion_Display;
                                    if (ledger.IvaIncluido)
                                    {
                                        suplementos.Codigo_IVA = despot3.Cod_Iva_Venta;
                                        suplementos.IVA = despot3.Iva;
                                    }

                                    suplementos.UPC = despot3.UPC;
                                    suplementos.PMC = despot3.PMC;
                                    suplementos.Imp_Aux = despot3.Impresoras_Aux;
                                    suplementos.Nivel_Impresion = despot3.Nivel_Impresion;
                                }
                                else
                                {
                                    suplementos.Departamento = ths3.Cod_Depto_Venta;
                                    suplementos.Departamento_Principal = ths3.Cod_Depto_Venta;
                                    suplementos.Descripcion_Ticket = ths3.Descripcion_Ticket;
                                    suplementos.Descripcion_Display = ths3.Descripcion_Display;
                                    suplementos.Descripcion_Cocina = ths3.Descripcion_Cocina;
                                    suplementos.Descripcion_Display = ths3.Descripcion_Display;
                                    if (ledger.IvaIncluido)
                                    {
                                        suplementos.Codigo_IVA = ths3.Codigo_IVA_Venta;
                                        suplementos.IVA = ths3.Iva;
                                    }

                                    suplementos.UPC = ths3.UPC;
                                    suplementos.PMC = ths3.PMC;
                                    suplementos.Imp_Aux = ths3.Impresora_Aux;
                                    suplementos.Nivel_Impresion = ths3.Nivel_Impresion;
                                }

                                if (!ledger.IvaIncluido)
                                {
                                    suplementos.Codigo_IVA = ledger.Total;
                                    suplementos.IVA = ledger.TaxAmount;
                                }

                                suplementos.Precio_Teorico_Venta = suplementos.Precio;
                                suplementos.Precio_Sin_Invita = suplementos.Precio;
                                suplementos.Numero_Proporcion = 1m;
                                suplementos.Uds_Proporcion = suplementos.Unidades;
                                suplementos.PLU_Descontar_Proporcion = suplementos.PLU;
                                suplementos.Uds_Impre_Cocina = 0m;
                                suplementos.GUID_Item = zGUID.VALOR_NULO;
                                suplementos.Es_Proporcion = false;
                                if (StringType.StrCmp(Strings.Trim(suplementos.Descripcion_Cocina), "", false) == 0)
                                {
                                    suplementos.Descripcion_Cocina = suplementos.Descripcion;
                                }

                                if (StringType.StrCmp(Strings.Trim(suplementos.Descripcion_Ticket), "", false) == 0)
                                {
                                    suplementos.Descripcion_Ticket = suplementos.Descripcion;
                                }

                                if (StringType.StrCmp(Strings.Trim(suplementos.Descripcion_Display), "", false) == 0)
                                {
                                    suplementos.Descripcion_Display = suplementos.Descripcion;
                                }

                                suplementos.Suplemento_De_Menu = (lDesglose == ModTiposTpv.TiposDesgloseComandas.Menu);
                                comanda.PrepararSuplemento(suplementos);
                                comanda.Lin[4].Rows.Add(suplementos);
                                if (lDesglose != ModTiposTpv.TiposDesgloseComandas.Menu)
                                {
                                    lDesglose = ModTiposTpv.TiposDesgloseComandas.Suplementos;
                                }
                            }

                        }

                        lINEAS.Tipo_Desglose = new decimal((int)lDesglose);
                        comanda.RecalcularLinea(lINEAS);
                        comanda.AplicarLinea(lINEAS);
                    }

                }

                if (_existente)
                {
                    comanda.RecalcularExistente();
                }

                comanda.RecalcularTotales();
                if (tipoComanda == ModTiposTpv.TiposComanda.Ticket)
                {
                    ledger.Datos.ProcesarTicket(comanda, ModTiposTpv.TiposComanda.Ticket, ItemCount, false);
                }
            }

        }

        comanda.Grabar(false, true, true, true);
        return "";
    }
}
