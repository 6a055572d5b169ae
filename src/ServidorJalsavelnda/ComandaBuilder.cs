/*
 * Turns a panel of order items into a stored order record in two stages.
 * CrearComandaConComandaControlButtonPanel flattens the items into a scratch DataSet with four
 * named tables: header, lines, comments and supplements. Comments and supplements point back to
 * their line through Linea_Comandas, and a dictionary keyed by the line's DataRow holds each menu
 * line's dish breakdown. CrearComanda then recovers or creates the order for tipoComanda,
 * ItemCount and TicketCount. Under a lock on ledger.Datos it looks up each line's article, fills
 * typed line, menu, comment and supplement rows, and recalculates. It saves the order after the
 * lock is released. The table names, column names and row identities written by the first method
 * are read back by the second, so the two must change together.
 */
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
    /// <summary>
    /// Backing field for Bloqueo.
    /// </summary>
    private zClsBloqueo _bloqueo;
    /// <summary>
    /// Gives access to catalogue lookups (Parametros), the opening date and shift, VAT flags and
    /// the shared order store (Datos). CrearComanda locks on that store while it builds the order.
    /// </summary>
    private LedgerEntry ledger;
    /// <summary>
    /// Passed with each menu dish PLU to dec_GetAndConfigureObviableEnCocinaID, and the result is
    /// stored on the menu row.
    /// </summary>
    private int codigoTerminal;
    /// <summary>
    /// Part of the key used to recover or create the order. It also picks the initial Estado (0 for
    /// Jalsavelnda, 1 otherwise) and decides whether ProcesarTicket runs (Ticket only).
    /// </summary>
    private ModTiposTpv.TiposComanda tipoComanda;

    /// <summary>
    /// The setter is marked MethodImplOptions.Synchronized, so it locks on this instance while
    /// assigning. The getter takes no lock.
    /// </summary>
    private zClsBloqueo Bloqueo
    {
        get { return _bloqueo; }
        [MethodImpl(MethodImplOptions.Synchronized)]
        set { _bloqueo = value; }
    }

    /// <summary>
    /// Part of the order key passed to Recuperar and Nuevo, and copied into Cabecera.Mesa for new
    /// orders.
    /// </summary>
    public int TicketCount { get; }

    /// <summary>
    /// Part of the order key with tipoComanda and TicketCount. It is also passed to ProcesarTicket
    /// for Ticket orders.
    /// </summary>
    public int ItemCount { get; }

    /// <summary>
    /// Returns "" for an empty panel. Otherwise it builds the scratch tables from the panel items
    /// and returns whatever CrearComanda returns. No row is read back before all four tables are
    /// filled and added to the DataSet.
    /// </summary>
    private string CrearComandaConComandaControlButtonPanel(ComandaControlButtonPanel x)
    {
        string result;
        // With no items, nothing is created, recovered or saved, and the ledger is not touched.
        if (x.Items.Count < 1)
        {
            result = "";
        }
        else
        {
            // Untyped scratch tables. CrearComanda reads them only by table and column name, so
            // renaming a column here breaks the lookups there.
            DataSet dataSet = new DataSet();
            // Holds exactly one row. CrearComanda reads Total_Bultos from the first row only.
            DataTable tablaCabecera = new DataTable("Comandas_Cabecera");
            tablaCabecera.Columns.Add(new DataColumn("Total_Comanda", typeof(decimal)));
            tablaCabecera.Columns.Add(new DataColumn("Total_Bultos", typeof(decimal)));
            // Linea holds the panel's IdLinia. It is the join key for comments and supplements,
            // not the line number the stored order ends up with.
            DataTable tablaLineas = new DataTable("Comandas_Lineas");
            tablaLineas.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("PLU", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Precio", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Dto1_Pct", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Suplemento", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Total_Linea", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Unidades", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("Submesa", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("CodMenuAsociado", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("NumProporcion", typeof(decimal)));
            tablaLineas.Columns.Add(new DataColumn("EsProporcion", typeof(bool)));
            // Linea_Comandas points to Comandas_Lineas.Linea. Codigo 0 marks a free-text comment
            // whose Descripcion is kept as typed.
            DataTable tablaComentarios = new DataTable("Comandas_Comentarios");
            tablaComentarios.Columns.Add(new DataColumn("Linea_Comandas", typeof(decimal)));
            tablaComentarios.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            tablaComentarios.Columns.Add(new DataColumn("Codigo", typeof(decimal)));
            tablaComentarios.Columns.Add(new DataColumn("Descripcion", typeof(string)));
            // Linea_Desglose is 0 for a plain supplement and otherwise holds the 1-based index of
            // the menu dish that carries the surcharge.
            DataTable tablaSuplementos = new DataTable("Comandas_Suplementos");
            tablaSuplementos.Columns.Add(new DataColumn("Linea_Comandas", typeof(decimal)));
            tablaSuplementos.Columns.Add(new DataColumn("Linea_Desglose", typeof(decimal)));
            tablaSuplementos.Columns.Add(new DataColumn("Linea", typeof(decimal)));
            tablaSuplementos.Columns.Add(new DataColumn("PLU", typeof(decimal)));
            tablaSuplementos.Columns.Add(new DataColumn("Descripcion", typeof(string)));
            tablaSuplementos.Columns.Add(new DataColumn("Precio", typeof(decimal)));
            tablaSuplementos.Columns.Add(new DataColumn("Unidades", typeof(decimal)));
            DataRow filaCabecera = tablaCabecera.NewRow();
            filaCabecera["Total_Comanda"] = x.TotalComanda;
            filaCabecera["Total_Bultos"] = x.ContadorDeArticulosEnComanda;
            tablaCabecera.Rows.Add(filaCabecera);
            List<LineaComandaDataTemplate> lineas = new List<LineaComandaDataTemplate>();
            // Integer counters and conversions inside this block throw OverflowException instead
            // of wrapping.
            checked
            {
                foreach (CapaDatosProcesos.WebSocketServer_API.WS_ControlButtonPanelItem panelItem in x.Items)
                {
                    // Every item must convert to LineaComandaDataTemplate. A failing cast aborts
                    // before any order is recovered or created.
                    LineaComandaDataTemplate item = (LineaComandaDataTemplate)panelItem;
                    lineas.Add(item);
                }

                // DataRow does not override Equals, so keys match by reference. CrearComanda finds
                // entries using the same row objects that Select() returns from tablaLineas.
                Dictionary<DataRow, List<AmountTotals>> desglosesPorLinea = new Dictionary<DataRow, List<AmountTotals>>();
                foreach (LineaComandaDataTemplate lineaComandaDataTemplate in lineas)
                {
                    // A line with a negative unit price or a negative total is dropped along with
                    // all its comments and supplements. For example, a price of -1.50 produces no
                    // row at all.
                    if (lineaComandaDataTemplate.PrecioDeArticulo < 0M || lineaComandaDataTemplate.TotalLinia < 0M)
                    {
                        continue;
                    }

                    DataRow filaLinea = tablaLineas.NewRow();
                    filaLinea["Linea"] = lineaComandaDataTemplate.IdLinia;
                    filaLinea["PLU"] = lineaComandaDataTemplate.CodigoArticulo;
                    filaLinea["Precio"] = lineaComandaDataTemplate.PrecioDeArticulo;
                    filaLinea["Dto1_Pct"] = lineaComandaDataTemplate.PorcentajeDescuentoDeLinea;
                    filaLinea["Suplemento"] = lineaComandaDataTemplate.TotalSuplementos;
                    filaLinea["Total_Linea"] = lineaComandaDataTemplate.TotalLinia;
                    filaLinea["Unidades"] = lineaComandaDataTemplate.UnidadesLinia;
                    // Every line goes to submesa 1.
                    filaLinea["Submesa"] = 1;
                    filaLinea["CodMenuAsociado"] = lineaComandaDataTemplate.CodigoMenuAsociado;
                    filaLinea["NumProporcion"] = lineaComandaDataTemplate.NumProporcion;
                    filaLinea["EsProporcion"] = lineaComandaDataTemplate.EsProporcion;
                    tablaLineas.Rows.Add(filaLinea);
                    // Comment numbers restart at 1 for each line. A free comment takes 1 and
                    // selected comments continue at 2, 3, and so on. CrearComanda renumbers them
                    // anyway.
                    int lineaComentario = 1;
                    // Free text is kept only on non-menu lines (CodigoMenuAsociado 0).
                    // ComentarioLibre must not be null, because its Length is read.
                    if (lineaComandaDataTemplate.CodigoMenuAsociado == 0M && lineaComandaDataTemplate.ComentarioLibre.Length > 0)
                    {
                        DataRow filaComentarioLibre = tablaComentarios.NewRow();
                        filaComentarioLibre["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(filaLinea["Linea"]);
                        filaComentarioLibre["Linea"] = lineaComentario;
                        filaComentarioLibre["Codigo"] = 0;
                        filaComentarioLibre["Descripcion"] = lineaComandaDataTemplate.ComentarioLibre;
                        tablaComentarios.Rows.Add(filaComentarioLibre);
                        lineaComentario++;
                    }

                    // Groups are visited in the dictionary's enumeration order, and comments
                    // within a group in list order. That order sets their numbering.
                    if (lineaComandaDataTemplate.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios != null)
                    {
                        foreach (List<ComentarioDataTemplate> comentariosDelGrupo in lineaComandaDataTemplate.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios.Values)
                        {
                            foreach (ComentarioDataTemplate comentarioDataTemplate in comentariosDelGrupo)
                            {
                                DataRow filaComentario = tablaComentarios.NewRow();
                                filaComentario["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(filaLinea["Linea"]);
                                filaComentario["Linea"] = lineaComentario;
                                filaComentario["Codigo"] = comentarioDataTemplate.InternalId;
                                filaComentario["Descripcion"] = comentarioDataTemplate.Descripcion;
                                tablaComentarios.Rows.Add(filaComentario);
                                lineaComentario++;
                            }
                        }
                    }

                    // One counter per line is shared by menu surcharges and plain supplements, and
                    // menu surcharges come first. Two dishes with surcharges take 1 and 2, and a
                    // following plain supplement takes 3.
                    int lineaSuplemento = 1;
                    // Only menu lines with a non-empty breakdown get a dictionary entry.
                    // CrearComanda uses that entry to decide whether a line is treated as a menu.
                    if (lineaComandaDataTemplate.CodigoMenuAsociado > 0M && lineaComandaDataTemplate.DesgloseDeMenu != null && lineaComandaDataTemplate.DesgloseDeMenu.Count > 0)
                    {
                        List<AmountTotals> desgloseDeMenu = new List<AmountTotals>();
                        int lineaDesglose = 1;
                        foreach (PlatoDeMenuEdicionDataTemplate platoDeMenu in lineaComandaDataTemplate.DesgloseDeMenu)
                        {
                            // Each dish gets a 1-based breakdown index in list order and inherits
                            // the parent line's units.
                            AmountTotals desglose = new AmountTotals(lineaDesglose, platoDeMenu.CodArticulo, platoDeMenu.GrupoId, platoDeMenu.Descripcion, lineaComandaDataTemplate.UnidadesLinia, platoDeMenu.PrecioSuplementoVisual, platoDeMenu.NivelImpresion);
                            desgloseDeMenu.Add(desglose);
                            lineaDesglose++;
                            // Only dishes with a non-zero visual surcharge, positive or negative,
                            // become supplement rows. They are tied to the dish through
                            // Linea_Desglose.
                            if (platoDeMenu.PrecioSuplementoVisual != 0M)
                            {
                                DataRow filaSuplementoDeMenu = tablaSuplementos.NewRow();
                                filaSuplementoDeMenu["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(filaLinea["Linea"]);
                                filaSuplementoDeMenu["Linea_Desglose"] = desglose.LineaDesglose;
                                filaSuplementoDeMenu["Linea"] = lineaSuplemento;
                                filaSuplementoDeMenu["PLU"] = desglose.PLU;
                                filaSuplementoDeMenu["Descripcion"] = desglose.Descripcion;
                                filaSuplementoDeMenu["Precio"] = platoDeMenu.PrecioSuplementoVisual;
                                filaSuplementoDeMenu["Unidades"] = desglose.Discount;
                                tablaSuplementos.Rows.Add(filaSuplementoDeMenu);
                                lineaSuplemento++;
                            }
                        }

                        // filaLinea is a fresh row on every pass, so Add never meets a duplicate
                        // key.
                        desglosesPorLinea.Add(filaLinea, desgloseDeMenu);
                    }

                    // Plain supplements use Linea_Desglose 0 and one unit. CrearComanda later
                    // replaces the units with the parent line's Unidades.
                    if (lineaComandaDataTemplate.ListaDeSuplementos != null)
                    {
                        foreach (SuplementoDataTemplate suplementoDataTemplate in lineaComandaDataTemplate.ListaDeSuplementos)
                        {
                            DataRow filaSuplemento = tablaSuplementos.NewRow();
                            filaSuplemento["Linea_Comandas"] = RuntimeHelpers.GetObjectValue(filaLinea["Linea"]);
                            filaSuplemento["Linea_Desglose"] = 0;
                            filaSuplemento["Linea"] = lineaSuplemento;
                            filaSuplemento["PLU"] = suplementoDataTemplate.InternalId;
                            filaSuplemento["Descripcion"] = suplementoDataTemplate.Descripcion;
                            filaSuplemento["Precio"] = suplementoDataTemplate.Precio;
                            filaSuplemento["Unidades"] = 1;
                            tablaSuplementos.Rows.Add(filaSuplemento);
                            lineaSuplemento++;
                        }
                    }
                }

                // The tables are registered under the names CrearComanda selects from:
                // Comandas_Cabecera, Comandas_Lineas, Comandas_Comentarios and
                // Comandas_Suplementos.
                dataSet.Tables.Add(tablaCabecera);
                dataSet.Tables.Add(tablaLineas);
                dataSet.Tables.Add(tablaComentarios);
                dataSet.Tables.Add(tablaSuplementos);
                // Conversions.ToDecimal throws if Empleado cannot be read as a number. By then the
                // scratch tables are built but no order has been touched.
                return CrearComanda(dataSet, Conversions.ToDecimal(x.Empleado), x.PerfilDeArticulos, desglosesPorLinea);
            }
        }

        // Reached only for an empty panel, where result is "".
        return result;
    }

    /// <summary>
    /// Recovers or creates the order, then copies each scratch line into it with its menu
    /// breakdown, comments and supplements. It recalculates under the ledger.Datos lock and saves
    /// after the lock is released. The last parameter maps scratch line rows to their menu dishes.
    /// Both the map and the scratch tables come from CrearComandaConComandaControlButtonPanel. The
    /// method returns "" whenever it completes.
    /// </summary>
    private string CrearComanda(DataSet dSAuxiliar, decimal id_Empleado, decimal id_PerfilDeArticulos, Dictionary<DataRow, List<AmountTotals>> ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2)
    {
        // Set when the order already exists, so RecalcularExistente runs before the totals are
        // recalculated.
        bool _existente = false;
        // A non-null result means new lines are appended to that order, and none of its header
        // fields below are reset.
        ComandaRecord comanda = ComandaRecord.Recuperar(tipoComanda, ItemCount, TicketCount);
        if (comanda != null)
        {
            _existente = true;
        }
        else
        {
            comanda = new ComandaRecord(true, true, true, true, true, false, false, true, false);
            // The key values plus the terminal code from the ledger's parameters identify the new
            // order.
            comanda.Nuevo(new object[] { tipoComanda, ItemCount, TicketCount, ledger.Parametros.Terminal.Codigo });
            comanda.Asigna(RowDefaults.Obtener());
            comanda.Inicializa(RowDefaults.Obtener());
            // Replaces any DBNull in the header with "" for strings, 0 for decimals or false for
            // booleans. Columns of other types keep DBNull. The same pattern repeats below for
            // line, comment and supplement rows.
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

            // For a new order, date and shift come from the ledger, and the same employee is
            // recorded as opener and last editor.
            comanda.Cabecera.Fecha = ledger.FechaApertura;
            comanda.Cabecera.Turno = ledger.Turno;
            comanda.Cabecera.Empleado_Apertura = id_Empleado;
            comanda.Cabecera.Empleado_Ultimo = id_Empleado;
            comanda.Cabecera.Mesa = TicketCount;
            comanda.Cabecera.IVA_Incluido = true;
            // Select() without a filter returns all rows. The loop stops after the first, so only
            // the first header row's Total_Bultos is used.
            DataRow[] filasCabecera = dSAuxiliar.Tables["Comandas_Cabecera"].Select();
            for (int i = 0; i < filasCabecera.Length; i++)
            {
                DataRow filaCabecera = filasCabecera[i];
                comanda.Cabecera.Total_Bultos = Conversions.ToDecimal(filaCabecera["Total_Bultos"]);
                break;
            }

            comanda.Cabecera.Jalsavelnda = true;
            comanda.Cabecera.Weblink = 1;
            comanda.Cabecera.Tipo_Comanda_Weblink = 1;
            // A new Jalsavelnda order starts with Estado 0, and any other type starts with 1.
            if (tipoComanda == ModTiposTpv.TiposComanda.Jalsavelnda)
            {
                comanda.Cabecera.Estado = 0;
            }
            else
            {
                comanda.Cabecera.Estado = 1;
            }
        }

        // Set to true only when a menu read later has ModoEnvioCocina equal to 2. It chooses
        // between the dish's own printers and the parent line's printers for menu rows.
        bool modoCocinaSeleccionados = false;
        // Adding the order, building every row, recalculating and ProcesarTicket all happen while
        // ledger.Datos is locked. Grabar runs after the lock is released.
        lock (ledger.Datos)
        {
            // The order is registered in the store before any of its lines are added.
            ledger.Datos.AgregarComanda(comanda);
            // Scratch lines are processed in the order they were added, which is the panel's order
            // minus the skipped lines.
            DataRow[] filasLineas = dSAuxiliar.Tables["Comandas_Lineas"].Select();
            checked
            {
                for (int j = 0; j < filasLineas.Length; j++)
                {
                    DataRow filaLinea = filasLineas[j];
                    decimal plu = Conversions.ToDecimal(filaLinea["PLU"]);
                    // The article is looked up both in the given profile and in the general
                    // catalogue. When the profile row exists, every field below is taken from it.
                    DsPerfilesTpv.Tpv_ArticulosPerfilRow articuloPerfil = ledger.Parametros.BuscarArticuloPerfil(plu, id_PerfilDeArticulos);
                    DsParametrosTpv.Tpv_ArticulosRow articulo = ledger.Parametros.BuscarArticulo(plu);
                    // A PLU found in neither catalogue is skipped entirely, and its comments and
                    // supplements are skipped with it, because they are read inside this block.
                    if (articuloPerfil != null || articulo != null)
                    {
                        // The casts show the tables behind Lin: 1 holds lines, 2 comments, 3 menu
                        // dishes and 4 supplements.
                        DsComandas.Comandas_LineasRow linea = (DsComandas.Comandas_LineasRow)comanda.Lin[1].NewRow();
                        foreach (object objColumna in linea.Table.Columns)
                        {
                            DataColumn dataColumn = (DataColumn)objColumna;
                            if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(linea[dataColumn])))
                            {
                                if (dataColumn.DataType == typeof(string))
                                {
                                    linea[dataColumn] = "";
                                }

                                if (dataColumn.DataType == typeof(decimal))
                                {
                                    linea[dataColumn] = 0;
                                }

                                if (dataColumn.DataType == typeof(bool))
                                {
                                    linea[dataColumn] = false;
                                }
                            }
                        }

                        linea.Tipo = comanda.Cabecera.Tipo;
                        linea.Salon_Barra = comanda.Cabecera.Salon_Barra;
                        linea.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                        linea.Terminal = comanda.Cabecera.Terminal;
                        // The order gets its own line number: the current maximum plus one. In a
                        // recovered order whose highest line is 4, the first new line becomes 5.
                        // The row is added before the next line is numbered.
                        linea.Linea = comanda.Lineas_MaximoValorEntero(1, "") + 1;
                        linea.Es_Proporcion = Conversions.ToBoolean(filaLinea["EsProporcion"]);
                        // Numero_Proporcion is copied only for proportion lines. Otherwise it
                        // keeps the value left by the null-filling loop.
                        if (linea.Es_Proporcion)
                        {
                            linea.Numero_Proporcion = Conversions.ToDecimal(filaLinea["NumProporcion"]);
                        }

                        linea.PLU = plu;
                        linea.Unidades = Conversions.ToDecimal(filaLinea["Unidades"]);
                        linea.Precio = Conversions.ToDecimal(filaLinea["Precio"]);
                        linea.Dto1_Pct = Conversions.ToDecimal(filaLinea["Dto1_Pct"]);
                        linea.Dto1_De_Pct = true;
                        linea.Suplemento = Conversions.ToDecimal(filaLinea["Suplemento"]);
                        // Gross amount = units × (price + supplement), and the discount amount is
                        // that times Dto1_Pct / 100, rounded by FPrecioParaTotal. For 2 units at
                        // 3.50 with a 0.50 supplement and 10%, that is 8.00 and 0.80.
                        decimal importeBruto = linea.Unidades * (linea.Precio + linea.Suplemento);
                        linea.Dto1_Importe = zDecimales.FPrecioParaTotal(importeBruto * linea.Dto1_Pct / 100m);
                        // The line total is copied as the panel sent it and is not derived from
                        // the amounts above.
                        linea.Total_Linea = Conversions.ToDecimal(filaLinea["Total_Linea"]);
                        linea.Submesa = Conversions.ToInteger(filaLinea["Submesa"]);
                        // Defaults for stock: deduct the line's own units of its own PLU.
                        // Proportion lines override these below.
                        decimal udsProporcion = linea.Unidades;
                        decimal pluDescontarProporcion = plu;
                        int numeroProporcion = Conversions.ToInteger(linea.Numero_Proporcion);
                        if (articuloPerfil != null)
                        {
                            linea.Departamento = articuloPerfil.Cod_Depto_Venta;
                            if (linea.Es_Proporcion)
                            {
                                string descripcionProporcion;
                                // Proportion 1 uses Descripcion_Proporcion_1, or Descripcion when
                                // that is empty, and deducts one unit of the article's own code.
                                if (numeroProporcion == 1)
                                {
                                    if (string.IsNullOrEmpty(articuloPerfil.Descripcion_Proporcion_1))
                                    {
                                        descripcionProporcion = articuloPerfil.Descripcion;
                                    }
                                    else
                                    {
                                        descripcionProporcion = articuloPerfil.Descripcion_Proporcion_1;
                                    }

                                    udsProporcion = 1m;
                                    pluDescontarProporcion = articuloPerfil.Cod_Articulo;
                                }
                                else
                                {
                                    // Other proportions read columns by name. For 2:
                                    // Descripcion_Proporcion_2, Cantidad_Descontar_Proporcion_2
                                    // and PLU_Descontar_Proporcion_2. A number with no matching
                                    // column makes the DataRow indexer throw ArgumentException.
                                    string idProporcion = numeroProporcion.ToString();
                                    descripcionProporcion = Conversions.ToString(RuntimeHelpers.GetObjectValue(articuloPerfil["Descripcion_Proporcion_" + idProporcion]));
                                    if (descripcionProporcion.Length == 0)
                                    {
                                        descripcionProporcion = articuloPerfil.Descripcion;
                                    }

                                    udsProporcion = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(articuloPerfil["Cantidad_Descontar_Proporcion_" + idProporcion]));
                                    pluDescontarProporcion = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(articuloPerfil["PLU_Descontar_Proporcion_" + idProporcion]));
                                }

                                // A proportion line uses the same description for ticket, display
                                // and kitchen.
                                linea.Descripcion = descripcionProporcion;
                                linea.Descripcion_Ticket = descripcionProporcion;
                                linea.Descripcion_Display = descripcionProporcion;
                                linea.Descripcion_Cocina = descripcionProporcion;
                            }
                            else
                            {
                                linea.Descripcion = articuloPerfil.Descripcion;
                                // An empty ticket, kitchen or display description falls back to
                                // the general Descripcion.
                                linea.Descripcion_Ticket = ((articuloPerfil.Descripcion_Ticket.Length == 0) ? articuloPerfil.Descripcion : articuloPerfil.Descripcion_Ticket);
                                linea.Descripcion_Cocina = ((articuloPerfil.Descripcion_Cocina.Length == 0) ? articuloPerfil.Descripcion : articuloPerfil.Descripcion_Cocina);
                                linea.Descripcion_Display = ((articuloPerfil.Descripcion_Display.Length == 0) ? articuloPerfil.Descripcion : articuloPerfil.Descripcion_Display);
                            }

                            // VAT code and rate come from the article only when VAT is included.
                            // Otherwise they are set from the ledger further down.
                            if (ledger.IvaIncluido)
                            {
                                linea.Codigo_IVA = articuloPerfil.Cod_Iva_Venta;
                                linea.IVA = articuloPerfil.Iva;
                            }

                            linea.No_Imprimir_Ticket_Si_Valor_Cero = articuloPerfil.No_Imprimir_Ticket_Si_Valor_Cero;
                            linea.Precio_Modificable = articuloPerfil.Precio_Modificable;
                            linea.Confir_Peso_Importe = articuloPerfil.Confimacion_Precio;
                            linea.No_Avisar_Si_Precio_O_Unid_Cero = articuloPerfil.Avisar_Modif_Precio_Peso;
                            // Unit and average costs are scaled by the stock units and rounded by
                            // FPrecioAlmacen. For example, a UPC of 10 with udsProporcion 0.5
                            // gives 5.
                            linea.UPC = zDecimales.FPrecioAlmacen(articuloPerfil.UPC * udsProporcion);
                            linea.PMC = zDecimales.FPrecioAlmacen(articuloPerfil.PMC * udsProporcion);
                            linea.Tipo_Agrupacion_General = articuloPerfil.Tipo_Agrupacion_General;
                            linea.Imp_Aux = articuloPerfil.Impresoras_Aux;
                            linea.Nivel_Impresion = articuloPerfil.Nivel_Impresion;
                            linea.Producto_Servicio = articuloPerfil.Producto_Servicio;
                            linea.RegimenIvaForzado = articuloPerfil.RegimenIvaForzado;
                        }
                        else
                        {
                            // Same steps as the profile branch, using the general catalogue's
                            // column names. Departamento is assigned after the descriptions here.
                            if (linea.Es_Proporcion)
                            {
                                string descripcionProporcion;
                                if (numeroProporcion == 1)
                                {
                                    if (string.IsNullOrEmpty(articulo.Descripcion_Proporcion_1))
                                    {
                                        descripcionProporcion = articulo.Descripcion;
                                    }
                                    else
                                    {
                                        descripcionProporcion = articulo.Descripcion_Proporcion_1;
                                    }

                                    udsProporcion = 1m;
                                    pluDescontarProporcion = articulo.Codigo;
                                }
                                else
                                {
                                    string idProporcion = numeroProporcion.ToString();
                                    descripcionProporcion = Conversions.ToString(RuntimeHelpers.GetObjectValue(articulo["Descripcion_Proporcion_" + idProporcion]));
                                    if (descripcionProporcion.Length == 0)
                                    {
                                        descripcionProporcion = articulo.Descripcion;
                                    }

                                    udsProporcion = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(articulo["Cantidad_Descontar_Proporcion_" + idProporcion]));
                                    pluDescontarProporcion = Conversions.ToDecimal(RuntimeHelpers.GetObjectValue(articulo["PLU_Descontar_Proporcion_" + idProporcion]));
                                }

                                linea.Descripcion = descripcionProporcion;
                                linea.Descripcion_Ticket = descripcionProporcion;
                                linea.Descripcion_Display = descripcionProporcion;
                                linea.Descripcion_Cocina = descripcionProporcion;
                            }
                            else
                            {
                                linea.Descripcion = articulo.Descripcion;
                                linea.Descripcion_Ticket = ((articulo.Descripcion_Ticket.Length == 0) ? articulo.Descripcion : articulo.Descripcion_Ticket);
                                linea.Descripcion_Cocina = ((articulo.Descripcion_Cocina.Length == 0) ? articulo.Descripcion : articulo.Descripcion_Cocina);
                                linea.Descripcion_Display = ((articulo.Descripcion_Display.Length == 0) ? articulo.Descripcion : articulo.Descripcion_Display);
                            }

                            linea.Departamento = articulo.Cod_Depto_Venta;
                            if (ledger.IvaIncluido)
                            {
                                linea.Codigo_IVA = articulo.Codigo_IVA_Venta;
                                linea.IVA = articulo.Iva;
                            }

                            linea.No_Imprimir_Ticket_Si_Valor_Cero = articulo.Es_No_Imprimir_Ticket_Si_Cero;
                            linea.Precio_Modificable = articulo.Precio_Modificable;
                            linea.Confir_Peso_Importe = articulo.Es_Confirmacion_Precio;
                            linea.No_Avisar_Si_Precio_O_Unid_Cero = articulo.Es_Avisar_Modific_Precio_Peso;
                            linea.UPC = zDecimales.FPrecioAlmacen(articulo.UPC * udsProporcion);
                            linea.PMC = zDecimales.FPrecioAlmacen(articulo.PMC * udsProporcion);
                            linea.Tipo_Agrupacion_General = articulo.Tipo_Agrupacion_General;
                            linea.Imp_Aux = articulo.Impresora_Aux;
                            linea.Nivel_Impresion = articulo.Nivel_Impresion;
                            linea.Producto_Servicio = articulo.Producto_Servicio;
                            linea.RegimenIvaForzado = articulo.RegimenIvaForzado;
                        }

                        linea.Empleado = id_Empleado;
                        // Without VAT included, every line takes Codigo_IVA from ledger.Total and
                        // IVA from ledger.TaxAmount, whatever the article says.
                        if (!ledger.IvaIncluido)
                        {
                            linea.Codigo_IVA = ledger.Total;
                            linea.IVA = ledger.TaxAmount;
                        }

                        // Hora takes the date from the order header and the time of day from the
                        // clock. Lines added to an order recovered from an earlier day keep that
                        // order's date.
                        DateTime now = DateTime.Now;
                        linea.Hora = new DateTime(comanda.Cabecera.Fecha.Year, comanda.Cabecera.Fecha.Month, comanda.Cabecera.Fecha.Day, now.Hour, now.Minute, now.Second);
                        linea.Precio_Teorico_Venta = linea.Precio;
                        linea.Precio_Sin_Invita = linea.Precio;
                        linea.PLU_Descontar_Proporcion = pluDescontarProporcion;
                        linea.Uds_Proporcion = udsProporcion;
                        linea.Uds_Impre_Cocina = 0m;
                        linea.GUID_Item = zGUID.VALOR_NULO;
                        linea.GUID_Descuento = zGUID.VALOR_NULO;
                        // Last fallback for descriptions that are blank after trimming. It also
                        // covers proportion descriptions and whitespace-only values.
                        if (StringType.StrCmp(Strings.Trim(linea.Descripcion_Cocina), "", false) == 0)
                        {
                            linea.Descripcion_Cocina = linea.Descripcion;
                        }

                        if (StringType.StrCmp(Strings.Trim(linea.Descripcion_Ticket), "", false) == 0)
                        {
                            linea.Descripcion_Ticket = linea.Descripcion;
                        }

                        if (StringType.StrCmp(Strings.Trim(linea.Descripcion_Display), "", false) == 0)
                        {
                            linea.Descripcion_Display = linea.Descripcion;
                        }

                        linea.EmpleadoQueEfectuaLaInvitacion = 0m;
                        // The row must be in Lin[1] before menu, comment and supplement rows point
                        // to linea.Linea, and before the next line's number is computed.
                        comanda.Lin[1].Rows.Add(linea);
                        /*
                        * Cuando son comandas MENUS regenerar desglose en menus.
                        */
                        ModTiposTpv.TiposDesgloseComandas lDesglose = 0;
                        // Matches because filaLinea comes from Select() on the same table whose
                        // row objects were used as keys.
                        if (ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2.ContainsKey(filaLinea))
                        {
                            decimal cod_Menu_Asociado = Conversions.ToDecimal(filaLinea["CodMenuAsociado"]);
                            MenuRecord menu = new MenuRecord(true, false);
                            // If the menu cannot be read, modoCocinaSeleccionados keeps whatever
                            // value it had before.
                            if (menu.Leer(new object[] { cod_Menu_Asociado }))
                            {
                                // Only a ModoEnvioCocina of exactly 2 switches menu rows to each
                                // dish's own printers.
                                modoCocinaSeleccionados = decimal.Compare(menu.Registro.ModoEnvioCocina, 2m) == 0;
                            }

                            foreach (AmountTotals comandasMenusDataTemplate in ls_Plus_Concat_szCod_MenusAsociado_DesglosadoTabletv2[filaLinea])
                            {
                                DsPerfilesTpv.Tpv_ArticulosPerfilRow articuloPerfilPlato = ledger.Parametros.BuscarArticuloPerfil(comandasMenusDataTemplate.PLU, id_PerfilDeArticulos);
                                DsParametrosTpv.Tpv_ArticulosRow articuloPlato = ledger.Parametros.BuscarArticulo(comandasMenusDataTemplate.PLU);
                                // A dish PLU unknown in both catalogues gets no menu row. Its
                                // breakdown index is not reused.
                                if (!(articuloPerfilPlato == null && articuloPlato == null))
                                {
                                    // Printers come from the dish's profile or catalogue row in
                                    // selected mode. Otherwise every dish inherits the parent
                                    // line's Imp_Aux.
                                    string impAuxPlato = modoCocinaSeleccionados ? ((articuloPerfilPlato != null) ? articuloPerfilPlato.Impresoras_Aux : articuloPlato.Impresora_Aux) : linea.Imp_Aux;
                                    decimal valor = ledger.Parametros.dec_GetAndConfigureObviableEnCocinaID(codigoTerminal, comandasMenusDataTemplate.PLU, id_PerfilDeArticulos);

                                    DsComandas.Comandas_MenusDataTable lin_comandas_menus = (DsComandas.Comandas_MenusDataTable)comanda.Lin[3];
                                    // Each menu row is tied to the stored line by linea.Linea and
                                    // to the dish by its breakdown index. Costs come from the
                                    // dish's article, with the profile preferred.
                                    lin_comandas_menus.AddComandas_MenusRow(linea.Tipo, linea.Salon_Barra,
                                        linea.Numero_Referencia, linea.Terminal,
                                            linea.Linea, new decimal(comandasMenusDataTemplate.LineaDesglose), comandasMenusDataTemplate.Subtotal, comandasMenusDataTemplate.PLU,
                                                comandasMenusDataTemplate.Descripcion, comandasMenusDataTemplate.Discount, comandasMenusDataTemplate.Total,
                                                    (articuloPerfilPlato != null) ? articuloPerfilPlato.PMC : articuloPlato.PMC, (articuloPerfilPlato != null) ? articuloPerfilPlato.UPC : articuloPlato.UPC,
                                                        impAuxPlato, comandasMenusDataTemplate.Tax, 0m,
                                                            valor, zGUID.VALOR_NULO, false, false, comandasMenusDataTemplate.Descripcion);
                                }
                            }

                            // Rebuilds the line's printers as the union of its menu rows' printer
                            // characters, in first-seen order. Rows "AB" and "BC" give "ABC".
                            if (modoCocinaSeleccionados)
                            {
                                string impAux = "";
                                DataRow[] filasMenus = comanda.Lin[3].Select("Imp_Aux <> '' AND Linea_Comanda = " + Conversions.ToString(linea.Linea));
                                for (int k = 0; k < filasMenus.Length; k++)
                                {
                                    DsComandas.Comandas_MenusRow comandas_MenusRow = (DsComandas.Comandas_MenusRow)filasMenus[k];
                                    foreach (char c in comandas_MenusRow.Imp_Aux.ToCharArray())
                                    {
                                        if (!impAux.Contains(Conversions.ToString(c)))
                                        {
                                            impAux += Conversions.ToString(c);
                                        }
                                    }
                                }

                                linea.Imp_Aux = impAux;
                            }

                            lDesglose = ModTiposTpv.TiposDesgloseComandas.Menu;
                            // Marks the line as a menu breakdown of the given menu code.
                            linea.Codigo_Desglose = Conversions.ToDecimal(filaLinea["CodMenuAsociado"]);
                            linea.Obligatoriedad_Menu = true;
                        }

                        // Comments are matched on the panel's line id, not on the renumbered
                        // linea.Linea.
                        DataRow[] filasComentarios = dSAuxiliar.Tables["Comandas_Comentarios"].Select("Linea_Comandas = " + Conversions.ToString(filaLinea["Linea"]));
                        for (int l = 0; l < filasComentarios.Length; l++)
                        {
                            DataRow filaComentario = filasComentarios[l];
                            DsComandas.Comandas_ComentariosRow comentarios = (DsComandas.Comandas_ComentariosRow)comanda.Lin[2].NewRow();
                            foreach (object objColumna in comentarios.Table.Columns)
                            {
                                DataColumn dataColumn = (DataColumn)objColumna;
                                if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(comentarios[dataColumn])))
                                {
                                    if (dataColumn.DataType == typeof(string))
                                    {
                                        comentarios[dataColumn] = "";
                                    }

                                    if (dataColumn.DataType == typeof(decimal))
                                    {
                                        comentarios[dataColumn] = 0;
                                    }

                                    if (dataColumn.DataType == typeof(bool))
                                    {
                                        comentarios[dataColumn] = false;
                                    }
                                }
                            }

                            comentarios.Tipo = comanda.Cabecera.Tipo;
                            comentarios.Salon_Barra = comanda.Cabecera.Salon_Barra;
                            comentarios.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                            comentarios.Terminal = comanda.Cabecera.Terminal;
                            comentarios.Linea_Comandas = linea.Linea;
                            comentarios.Tipo_Desglose = 0m;
                            comentarios.Linea_Desglose = 0m;
                            // Comment numbers run across the whole order's comment table as
                            // maximum plus one. The per-line numbers from the scratch table are
                            // discarded.
                            comentarios.Linea = comanda.Lineas_MaximoValorEntero(2, "Linea") + 1;
                            comentarios.Codigo = Conversions.ToDecimal(filaComentario["Codigo"]);
                            // A positive code takes its text from CommentLookup. Code 0 keeps the
                            // free text from the panel.
                            if (comentarios.Codigo > 0m)
                            {
                                comentarios.Descripcion = CommentLookup.Obtener(comentarios.Codigo);
                            }
                            else
                            {
                                comentarios.Descripcion = filaComentario["Descripcion"].ToString();
                            }

                            comentarios.Unidades = linea.Unidades;
                            comentarios.GUID_Item = zGUID.VALOR_NULO;
                            /* Añadimos comentario */
                            comanda.Lin[2].Rows.Add(comentarios);
                            // A comment marks the line Modificadores unless it is already a menu.
                            if (lDesglose != ModTiposTpv.TiposDesgloseComandas.Menu)
                            {
                                lDesglose = ModTiposTpv.TiposDesgloseComandas.Modificadores;
                            }

                        }

                        // Supplements are matched on the panel's line id, like comments.
                        DataRow[] filasSuplementos = dSAuxiliar.Tables["Comandas_Suplementos"].Select("Linea_Comandas = " + Conversions.ToString(filaLinea["Linea"]));
                        for (int m = 0; m < filasSuplementos.Length; m++)
                        {
                            DataRow filaSuplemento = filasSuplementos[m];
                            // From here on, plu holds the supplement's code. The line's own PLU
                            // has already been stored in linea.PLU.
                            plu = Conversions.ToDecimal(filaSuplemento["PLU"]);
                            DsPerfilesTpv.Tpv_ArticulosPerfilRow articuloPerfilSuplemento = ledger.Parametros.BuscarArticuloPerfil(plu, id_PerfilDeArticulos);
                            DsParametrosTpv.Tpv_ArticulosRow articuloSuplemento = ledger.Parametros.BuscarArticulo(plu);
                            // A supplement found in neither catalogue is dropped.
                            if (!(articuloPerfilSuplemento == null && articuloSuplemento == null))
                            {
                                /*
                                 * Cada linea de suplemento
                                 */
                                DsComandas.Comandas_SuplementosRow suplementos = (DsComandas.Comandas_SuplementosRow)comanda.Lin[4].NewRow();
                                foreach (object objColumna in suplementos.Table.Columns)
                                {
                                    DataColumn dataColumn = (DataColumn)objColumna;
                                    if (Information.IsDBNull(RuntimeHelpers.GetObjectValue(suplementos[dataColumn])))
                                    {
                                        if (dataColumn.DataType == typeof(string))
                                        {
                                            suplementos[dataColumn] = "";
                                        }

                                        if (dataColumn.DataType == typeof(decimal))
                                        {
                                            suplementos[dataColumn] = 0;
                                        }

                                        if (dataColumn.DataType == typeof(bool))
                                        {
                                            suplementos[dataColumn] = false;
                                        }
                                    }
                                }

                                suplementos.Tipo = comanda.Cabecera.Tipo;
                                suplementos.Salon_Barra = comanda.Cabecera.Salon_Barra;
                                suplementos.Numero_Referencia = comanda.Cabecera.Numero_Referencia;
                                suplementos.Terminal = comanda.Cabecera.Terminal;
                                suplementos.Linea_Comandas = linea.Linea;
                                suplementos.Tipo_Desglose = 0m;
                                suplementos.Linea_Desglose = Conversions.ToDecimal(filaSuplemento["Linea_Desglose"]);
                                // Supplement numbers run across the whole order's supplement
                                // table. Linea_Desglose keeps the link to the menu dish, or 0.
                                suplementos.Linea = comanda.Lineas_MaximoValorEntero(4, "Linea") + 1;
                                suplementos.PLU = plu;
                                suplementos.Descripcion = Conversions.ToString(filaSuplemento["Descripcion"]);
                                // Units follow the parent line. For 2 units at 0.50, Total_Linea
                                // is 1.00.
                                suplementos.Unidades = linea.Unidades;
                                suplementos.Precio = Conversions.ToDecimal(filaSuplemento["Precio"]);
                                suplementos.Total_Linea = suplementos.Unidades * suplementos.Precio;
                                if (articuloPerfilSuplemento != null)
                                {
                                    suplementos.Departamento = articuloPerfilSuplemento.Cod_Depto_Venta;
                                    suplementos.Departamento_Principal = articuloPerfilSuplemento.Cod_Depto_Venta;
                                    // These descriptions are copied raw. Blank ones fall back
                                    // below to the description sent by the panel.
                                    suplementos.Descripcion_Ticket = articuloPerfilSuplemento.Descripcion_Ticket;
                                    suplementos.Descripcion_Display = articuloPerfilSuplemento.Descripcion_Display;
                                    suplementos.Descripcion_Cocina = articuloPerfilSuplemento.Descripcion_Cocina;
                                    suplementos.Descripcion_Display = articuloPerfilSuplemento.Descripcion_Display;
                                    if (ledger.IvaIncluido)
                                    {
                                        suplementos.Codigo_IVA = articuloPerfilSuplemento.Cod_Iva_Venta;
                                        suplementos.IVA = articuloPerfilSuplemento.Iva;
                                    }

                                    // Costs are copied unscaled, unlike line costs, which are
                                    // multiplied by the stock units.
                                    suplementos.UPC = articuloPerfilSuplemento.UPC;
                                    suplementos.PMC = articuloPerfilSuplemento.PMC;
                                    suplementos.Imp_Aux = articuloPerfilSuplemento.Impresoras_Aux;
                                    suplementos.Nivel_Impresion = articuloPerfilSuplemento.Nivel_Impresion;
                                }
                                else
                                {
                                    suplementos.Departamento = articuloSuplemento.Cod_Depto_Venta;
                                    suplementos.Departamento_Principal = articuloSuplemento.Cod_Depto_Venta;
                                    suplementos.Descripcion_Ticket = articuloSuplemento.Descripcion_Ticket;
                                    suplementos.Descripcion_Display = articuloSuplemento.Descripcion_Display;
                                    suplementos.Descripcion_Cocina = articuloSuplemento.Descripcion_Cocina;
                                    suplementos.Descripcion_Display = articuloSuplemento.Descripcion_Display;
                                    if (ledger.IvaIncluido)
                                    {
                                        suplementos.Codigo_IVA = articuloSuplemento.Codigo_IVA_Venta;
                                        suplementos.IVA = articuloSuplemento.Iva;
                                    }

                                    suplementos.UPC = articuloSuplemento.UPC;
                                    suplementos.PMC = articuloSuplemento.PMC;
                                    suplementos.Imp_Aux = articuloSuplemento.Impresora_Aux;
                                    suplementos.Nivel_Impresion = articuloSuplemento.Nivel_Impresion;
                                }

                                // Same ledger override as for lines when VAT is not included.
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

                                // On a menu line, every supplement is flagged as a menu
                                // supplement, including plain ones.
                                suplementos.Suplemento_De_Menu = (lDesglose == ModTiposTpv.TiposDesgloseComandas.Menu);
                                // Called before the row is added to Lin[4].
                                comanda.PrepararSuplemento(suplementos);
                                comanda.Lin[4].Rows.Add(suplementos);
                                if (lDesglose != ModTiposTpv.TiposDesgloseComandas.Menu)
                                {
                                    lDesglose = ModTiposTpv.TiposDesgloseComandas.Suplementos;
                                }
                            }

                        }

                        // Written only after all comments and supplements are processed, so it
                        // reflects the final precedence.
                        linea.Tipo_Desglose = new decimal((int)lDesglose);
                        // Each line is recalculated and then applied before the next scratch line
                        // is processed.
                        comanda.RecalcularLinea(linea);
                        comanda.AplicarLinea(linea);
                    }

                }

                // Only a recovered order goes through RecalcularExistente, and that happens before
                // the totals are recalculated.
                if (_existente)
                {
                    comanda.RecalcularExistente();
                }

                comanda.RecalcularTotales();
                // Only Ticket orders are passed to ProcesarTicket, still inside the lock.
                if (tipoComanda == ModTiposTpv.TiposComanda.Ticket)
                {
                    ledger.Datos.ProcesarTicket(comanda, ModTiposTpv.TiposComanda.Ticket, ItemCount, false);
                }
            }

        }

        // Saving happens outside the lock on ledger.Datos.
        comanda.Grabar(false, true, true, true);
        return "";
    }
}
