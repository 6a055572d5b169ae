Imports CapaUtil
Imports CapaUtil.zClsListado

Partial Public Class ParameterListing
    Inherits ReportUtilCRXI.zClsListadoCrystal

    ''' <summary>
    ''' How a closing's listings print. As the LeerDocumentosPorFecha option of a listing, Normal
    ''' reads the documents by their own date (Fecha) and any other value by the system date.
    ''' </summary>
    Public Enum PrintMode
        ''' <summary>
        ''' Normal is the only member, and as the default value of an enum field it is what
        ''' ModoImpresion holds until ConfigurarImpresion assigns a mode.
        ''' </summary>
        Normal = 0
    End Enum

    ' Print settings of the listings that go to a ticket printer, set by ConfigurarImpresion.
    Public Shared ImpresoraListados As Decimal
    ''' <summary>
    ''' Stays False until a parameter row supplies a non-null Hora_Informes or a centralized closing
    ''' passes its own flag.
    ''' </summary>
    Public Shared MostrarHoraImpresion As Boolean
    ''' <summary>
    ''' The initial 1 holds only while no chosen row has a non-null Informes_Codigo_Desc and no
    ''' centralized closing passes its own choice.
    ''' </summary>
    Public Shared CodigoODescripcion As Decimal = 1     ' 1 lists codes, 2 descriptions
    ''' <summary>
    ''' ConfigurarImpresion overwrites this on every call with its Modo argument, whatever the
    ''' parameter tables hold.
    ''' </summary>
    Public Shared ModoImpresion As PrintMode
    Public Shared CierreCentralizado As Boolean         ' a centralized closing of several terminals
    ''' <summary>
    ''' Both tax names are assigned only from non-null columns of the general parameters, so a name
    ''' read by an earlier call survives a later call whose column is null.
    ''' </summary>
    Public Shared NombreImpuesto As String = ""
    Public Shared AbreviaturaImpuesto As String = ""

    ''' <summary>
    ''' The shared constructor runs once, before the first shared member or instance of
    ''' ParameterListing is used. It installs a ParameterPrompt only when no instance is set yet, so
    ''' an earlier one keeps its place.
    ''' </summary>
    Shared Sub New()
        ' The parameter form asks through PedirValorParametro.Instancia; the listings' own search
        ' types are answered by ParameterPrompt.
        If PedirValorParametro.Instancia Is Nothing Then PedirValorParametro.Instancia = New ParameterPrompt
    End Sub

    ''' <summary>
    ''' Reads the report printer, the print-time flag and the code/description choice of a terminal
    ''' (of the general parameters when they are set to rule every terminal), and the tax names.
    ''' A centralized closing passes its own printer, time flag and choice, which win.
    ''' </summary>
    Public Shared Sub ConfigurarImpresion(ByVal Terminal As Decimal, ByVal CierreCentralizado As Boolean, ByVal Impresora As Decimal, ByVal HoraInformes As Boolean, ByVal ListarPor As Decimal, ByVal Modo As PrintMode)
        ' Both typed tables start empty and are filled in one adapter scope, so the decisions
        ' below work on a snapshot taken by this call.
        Dim Generales As New CapaDatos.DsParamGenerales.ParamGeneralesDataTable
        Dim Terminales As New CapaDatos.DsTerminales.TerminalesDataTable
        ' Using disposes the adapter as soon as both reads finish, before any field is assigned.
        Using Ta As New zTableAdapter
            ' Loads the general parameters. Only the first row is consulted below, so any further
            ' rows have no effect on the settings.
            Ta.Fill(Generales, "*", "ParamGenerales", "", "", True, True, "")
            ' The terminal code travels as a SQL parameter. An unknown code leaves Terminales
            ' empty, which turns off the per-terminal branch.
            Ta.FillConParametros(Terminales, "*", "Terminales", "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Terminal)}, "", True)
        End Using

        ' These two fields are set before the rows are examined, so they change even when both
        ' tables come back empty.
        ModoImpresion = Modo
        ' The qualifier is required because the parameter of the same name shadows the shared
        ' field. Without it, the assignment would only change the local argument.
        ParameterListing.CierreCentralizado = CierreCentralizado
        ' Per-terminal settings are the first choice, and only when the terminal row exists. The
        ' general row can still switch them off below.
        Dim PorTerminal As Boolean = Terminales.Rows.Count > 0
        ' With no general row, the tax names keep their earlier values, and the decision rests
        ' only on whether the terminal row exists.
        If Generales.Rows.Count > 0 Then
            ' Only row 0 of the general parameters is read. Each column is checked for DBNull
            ' first, because the typed property would fail on a null.
            Dim General As CapaDatos.DsParamGenerales.ParamGeneralesRow = Generales(0)
            If Not General.IsNull("Nombre_Impuesto_Largo") Then NombreImpuesto = General.Nombre_Impuesto_Largo
            If Not General.IsNull("Nombre_Impuesto_Corto") Then AbreviaturaImpuesto = General.Nombre_Impuesto_Corto
            ' A non-zero Usar_ParamGeneral_ParamTerminal makes the general row rule every
            ' terminal, even one that has its own row. Zero or null leaves the per-terminal choice
            ' as it was.
            If Not General.IsNull("Usar_ParamGeneral_ParamTerminal") AndAlso General.Usar_ParamGeneral_ParamTerminal <> 0 Then PorTerminal = False
            ' Not PorTerminal is also true when the terminal row is missing, so the general row
            ' fills the gap for unknown terminals as well as by the global switch.
            If Not PorTerminal Then
                ' A null column leaves the previous value in place: the initializer's default or
                ' what an earlier call stored.
                If Not General.IsNull("Impresora_Informes") Then ImpresoraListados = General.Impresora_Informes
                If Not General.IsNull("Hora_Informes") Then MostrarHoraImpresion = General.Hora_Informes
                If Not General.IsNull("Informes_Codigo_Desc") Then CodigoODescripcion = General.Informes_Codigo_Desc
            End If
        End If
        ' Worked case: the terminal row exists and the switch is 0, so the three values come from
        ' Terminales. With the switch at 1, they come from ParamGenerales instead and this block
        ' is skipped.
        If PorTerminal Then
            ' PorTerminal can only be True here when Terminales has at least one row, so
            ' Terminales(0) exists.
            Dim Fila As CapaDatos.DsTerminales.TerminalesRow = Terminales(0)
            ' Null columns again leave the earlier value, so a terminal row with an empty
            ' Impresora_Informes keeps the printer from a previous configuration.
            If Not Fila.IsNull("Impresora_Informes") Then ImpresoraListados = Fila.Impresora_Informes
            If Not Fila.IsNull("Hora_Informes") Then MostrarHoraImpresion = Fila.Hora_Informes
            If Not Fila.IsNull("Informes_Codigo_Desc") Then CodigoODescripcion = Fila.Informes_Codigo_Desc
        End If

        ' A centralized closing overwrites all three settings unconditionally, after the table
        ' reads, so its arguments win over both rows. Otherwise Impresora, HoraInformes and
        ' ListarPor are ignored.
        If CierreCentralizado Then
            ImpresoraListados = Impresora
            MostrarHoraImpresion = HoraInformes
            CodigoODescripcion = ListarPor
        End If
    End Sub

    ''' <summary>
    ''' The concept (Num_Concepto) of the cash line of a terminal, date and line number; 0 when
    ''' there is no such line. The cash listings reverse the sub-lines of concept 108 (refunds).
    ''' </summary>
    Protected Function ObtenerNumConcepto(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal) As Decimal
        ' An untyped table is enough because only one column is selected.
        Dim Lineas As New DataTable
        Using TaLinea As New zTableAdapter
            ' Terminal, date and line number together pick the cash line. When several rows match,
            ' only the first one returned is used below.
            TaLinea.FillConParametros(Lineas, "Num_Concepto", "Caja_Lineas", "Terminal = @Terminal AND Fecha = @Fecha AND Linea = @Linea", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal), New SqlClient.SqlParameter("@Fecha", Fecha), New SqlClient.SqlParameter("@Linea", Linea)})
        End Using
        ' Rows(0)(0) is Num_Concepto because it is the only selected column. Both a missing line
        ' and a null concept yield 0.
        If Lineas.Rows.Count = 0 OrElse IsDBNull(Lineas.Rows(0)(0)) Then Return 0
        ' CDec converts whatever numeric type the column returns to the Decimal this function
        ' promises.
        Return CDec(Lineas.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Prints the listing as text on the report printer chosen by ConfigurarImpresion. Nothing
    ''' prints when that printer is not in the Impresoras table.
    ''' </summary>
    Public Overrides Sub ImprimirInforme()
        ' The printer is looked up by the code that ConfigurarImpresion stored in
        ' ImpresoraListados.
        Dim Impresora As New PrintSettings
        ' The early exit comes before IniciarDocumento, so an unknown printer leaves no document
        ' open that would need finishing.
        If Not Impresora.Leer(ImpresoraListados) Then Exit Sub
        ' The document is built against the printer row loaded by Leer.
        Dim Imp As New zClsImpresionGeneral(Impresora.Impresora)
        Imp.IniciarDocumento()
        ' Each print starts from a fresh VarTrabajo. The base ImprimirListado is empty, so a
        ' listing that does not override it produces a document with no lines between start and
        ' finish.
        ImprimirListado(New VarTrabajo, Impresora, Imp)
        Dim Saltos As Integer = 0
        ' Val reads the leading number from the column's text and CInt rounds it, so "3" gives 3
        ' and "2.6" gives 3. Text that does not start with a number gives 0, and a null column
        ' leaves Saltos at 0.
        If Not Impresora.Impresora.IsNull("Lineas_Salto_Final") Then Saltos = CInt(Val(Impresora.Impresora.Lineas_Salto_Final))
        ' The document is finished only after the listing has written all its lines, with the feed
        ' count worked out above.
        Imp.FinalizarDocumento(Saltos)
    End Sub

    ''' <summary>
    ''' Writes the listing as text lines on a ticket printer; each report overrides it.
    ''' </summary>
    Protected Overridable Sub ImprimirListado(ByVal VTrabajo As zClsListado.VarTrabajo, ByVal Impresora As PrintSettings, ByVal ImpresionGeneral As zClsImpresionGeneral)
    End Sub

    Partial Public Class ParameterPrompt
        Inherits PedirValorParametro

        ' Search types of the listings' parameters, above the base's basic types. The Llamada types
        ' open their own dialogs; the Buscar types search one table, Num storing column 0 (a
        ' code) and Txt column 1.
        Public Shared LlamadaBuscarVentas As Integer = 100
        ''' <summary>
        ''' All the Llamada values, 100 to 107, and the Buscar values, 200 to 266, must stay above
        ''' PedirValorParametro.Numero. Otherwise PedirValor hands them to the base class and never
        ''' reaches these searches.
        ''' </summary>
        Public Shared LlamadaBuscarSeriesTpv As Integer = 101
        ''' <summary>
        ''' Same dialog as type 101, but PedirValor limits the offered series to Tipo_Documento 6.
        ''' </summary>
        Public Shared LlamadaBuscarSeriesTpvTipoDoc6 As Integer = 102
        Public Shared LlamadaBuscarBoton As Integer = 103
        Public Shared LlamadaBuscarFormasDePago As Integer = 104
        ''' <summary>
        ''' This type and type 104 and both ElementoHostelero types return numbers from their
        ''' dialogs. That is why ConvertirTipoSinLlamadaManual maps them to Numero.
        ''' </summary>
        Public Shared LlamadaBuscarClienteSDO As Integer = 105
        Public Shared LlamadaBuscarElementoHostelero1 As Integer = 106
        Public Shared LlamadaBuscarElementoHostelero2 As Integer = 107
        ''' <summary>
        ''' Most Buscar entities come as a Num/Txt pair of consecutive values. Some, such as
        ''' Salones, have only the Num variant, so they cannot be asked for as text.
        ''' </summary>
        Public Shared BuscarTerminalesNum As Integer = 200
        Public Shared BuscarTerminalesTxt As Integer = 201
        Public Shared BuscarClientesNum As Integer = 202
        Public Shared BuscarClientesTxt As Integer = 203
        Public Shared BuscarClientesSDONum As Integer = 204
        Public Shared BuscarClientesSDOTxt As Integer = 205
        ''' <summary>
        ''' No Txt partner exists, so a Salones search always stores a code.
        ''' </summary>
        Public Shared BuscarSalonesNum As Integer = 206
        Public Shared BuscarDepartamentosNum As Integer = 207
        Public Shared BuscarDepartamentosTxt As Integer = 208
        Public Shared BuscarCallesNum As Integer = 209
        Public Shared BuscarCallesTxt As Integer = 210
        Public Shared BuscarAgenciasTransporteNum As Integer = 211
        Public Shared BuscarAgenciasTransporteTxt As Integer = 212
        Public Shared BuscarDefinicionMenuNum As Integer = 213
        Public Shared BuscarDefinicionMenuTxt As Integer = 214
        Public Shared BuscarRelacionesPublicasNum As Integer = 215
        Public Shared BuscarRelacionesPublicasTxt As Integer = 216
        Public Shared BuscarPerfilesTerminalNum As Integer = 217
        ''' <summary>
        ''' The Num-only types from here down to Tipos_Clientes each get a block that sets bEntero
        ''' to True, so their choice is stored as a Decimal from column 0.
        ''' </summary>
        Public Shared BuscarMedioDeCobrosNum As Integer = 218
        Public Shared BuscarTiposGastosNum As Integer = 219
        Public Shared BuscarLocalesNum As Integer = 220
        Public Shared BuscarFormasDePagoNum As Integer = 221
        Public Shared BuscarTurnosNum As Integer = 222
        Public Shared BuscarBonosCabeceraNum As Integer = 223
        Public Shared BuscarRepresentantesNum As Integer = 224
        Public Shared BuscarRepresentantesTxt As Integer = 225
        Public Shared BuscarModistasNum As Integer = 226
        Public Shared BuscarModistasTxt As Integer = 227
        Public Shared BuscarComentariosNum As Integer = 228
        Public Shared BuscarComentariosTxt As Integer = 229
        Public Shared BuscarZonasNum As Integer = 230
        Public Shared BuscarTiposClientesNum As Integer = 231
        Public Shared BuscarFamiliasNum As Integer = 232
        Public Shared BuscarFamiliasTxt As Integer = 233
        Public Shared BuscarSubFamiliasNum As Integer = 234
        Public Shared BuscarSubFamiliasTxt As Integer = 235
        Public Shared BuscarAlmacenesNum As Integer = 236
        Public Shared BuscarAlmacenesTxt As Integer = 237
        Public Shared BuscarProveedoresNum As Integer = 238
        Public Shared BuscarProveedoresTxt As Integer = 239
        Public Shared BuscarPoblacionesNum As Integer = 240
        Public Shared BuscarConceptosCajaNum As Integer = 241
        Public Shared BuscarConceptosCajaTxt As Integer = 242
        Public Shared BuscarTiposArticulosNum As Integer = 243
        Public Shared BuscarMarcasNum As Integer = 244
        Public Shared BuscarGrupoComentariosNum As Integer = 245
        Public Shared BuscarGrupoComentariosTxt As Integer = 246
        Public Shared BuscarArticulosNum As Integer = 247
        Public Shared BuscarArticulosTxt As Integer = 248
        Public Shared BuscarMotivosTraspasoNum As Integer = 249
        Public Shared BuscarMotivosTraspasoTxt As Integer = 250
        Public Shared BuscarTipoAlbaranCompraNum As Integer = 251
        Public Shared BuscarDefinicionFastFoodNum As Integer = 252
        Public Shared BuscarDefinicionFastFoodTxt As Integer = 253
        Public Shared BuscarCamarerosNum As Integer = 254
        ''' <summary>
        ''' Searches the same Camareros table as type 254. Only the second column differs, and that
        ''' column is not stored because this type is Num.
        ''' </summary>
        Public Shared BuscarCamarerosControlPresenciaNum As Integer = 255
        ''' <summary>
        ''' Named Codigo rather than Num. PedirValor treats it as a text search that nevertheless
        ''' stores column 0, and it pairs with type 257 on the same table.
        ''' </summary>
        Public Shared BuscarTemporadasCodigo As Integer = 256
        Public Shared BuscarTemporadasTxt As Integer = 257
        Public Shared BuscarSugerenciasNum As Integer = 258
        Public Shared BuscarSugerenciasTxt As Integer = 259
        Public Shared BuscarPerfilSuplementosNum As Integer = 260
        Public Shared BuscarPerfilSuplementosTxt As Integer = 261
        Public Shared BuscarPlantillasPedAlbaNum As Integer = 262
        Public Shared BuscarDefinicionPacksNum As Integer = 263
        Public Shared BuscarDefinicionPacksTxt As Integer = 264
        Public Shared BuscarGruposTerminalesNum As Integer = 265
        ''' <summary>
        ''' The last and highest type. It has no Num partner, so only column 1 is ever stored for
        ''' it.
        ''' </summary>
        Public Shared BuscarMotivosModificacionControlPresenciaTxt As Integer = 266

        ''' <summary>
        ''' The Llamada types open dialogs of their own; without them a code is asked as a number
        ''' and anything else as text. Every other type is returned as it is.
        ''' </summary>
        Public Shared Function ConvertirTipoSinLlamadaManual(ByVal iTipo As Integer) As Integer
            ' Worked case: type 104 with manual calls ignored returns Numero. Because Numero
            ' passes the base-class cutoff in PedirValor, the base class then asks for the code as
            ' a plain number.
            If iTipo = LlamadaBuscarFormasDePago OrElse iTipo = LlamadaBuscarClienteSDO OrElse iTipo = LlamadaBuscarElementoHostelero1 OrElse iTipo = LlamadaBuscarElementoHostelero2 Then
                Return Numero
            End If
            ' These four dialogs return text, so without them the base class asks for free text
            ' instead.
            If iTipo = LlamadaBuscarVentas OrElse iTipo = LlamadaBuscarSeriesTpv OrElse iTipo = LlamadaBuscarSeriesTpvTipoDoc6 OrElse iTipo = LlamadaBuscarBoton Then
                Return Texto
            End If
            ' The Buscar types and the basic types pass through unchanged. The table searches
            ' therefore still open even when manual calls are ignored.
            Return iTipo
        End Function

        ''' <summary>
        ''' Asks the user for one report parameter and writes the choice to oDefinicionParam.Valor.
        ''' On cancel or an empty choice, the previous Valor stays.
        ''' </summary>
        Public Overrides Sub PedirValor(ByVal iTipo As Integer, ByVal oDefinicionParam As ClsParametro, ByVal bIgnorarLlamadasManuales As Boolean)
            ' sValor and iValor are passed to the lookup dialogs and read back after they return.
            ' Each call of PedirValor starts them at "" and 0.
            Dim sValor As String = ""
            Dim iValor As Integer = 0
            ' bCanceled starts False. Only the dialogs that report it, and a non-OK search dialog,
            ' set it.
            Dim bCanceled As Boolean
            ' sSelect and sCampos stay empty unless one of the search blocks below recognises the
            ' type.
            Dim sSelect As String = ""
            Dim sCampos As String = ""
            ' bEntero starts False, so a type no block recognises would fall to the column-1
            ' branch.
            Dim bEntero As Boolean

            ' The conversion happens first, so every comparison below uses the converted type,
            ' including the base-class cutoff.
            If bIgnorarLlamadasManuales Then
                ' Worked case: type 105 becomes Numero and goes to the base class below, while
                ' type 200 is unchanged and still reaches the Terminales search.
                iTipo = ConvertirTipoSinLlamadaManual(iTipo)
            End If


            ' Types up to PedirValorParametro.Numero are handled by the base class. Every type
            ' above it is a search handled here.
            If iTipo <= PedirValorParametro.Numero Then
                ' The base class receives the converted type together with the original flag and
                ' writes its own result to the parameter.
                MyBase.PedirValor(iTipo, oDefinicionParam, bIgnorarLlamadasManuales)

            Else
                ' The Llamada types are tested first. Only a type that matches none of them
                ' reaches the table searches at the end.
                If iTipo = LlamadaBuscarVentas Then
                    ' On cancel the parameter keeps its previous Valor. The same rule holds for
                    ' every dialog in this method.
                    LookupService.BuscarVentas(sValor, bCanceled)
                    If Not bCanceled Then
                        oDefinicionParam.Valor = sValor
                    End If

                ElseIf iTipo = LlamadaBuscarSeriesTpv Then 'BuscarSeriesTpvVentas 
                    ' A typed table, so the row the lookup returns exposes the Serie column
                    ' directly.
                    Dim oDatosSeriesTpv As New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
                    Dim oAdaptador As New zTableAdapter
                    Dim oRSeriesTpv As CapaDatos.DsSeriesTpv.SeriesTpvRow
                    ' Only series with Serie_Inactiva = 'False' are offered. If the user picks
                    ' nothing, Valor is left as it was; bCanceled is not set in this branch.
                    oAdaptador.Fill(oDatosSeriesTpv, "*", "SeriesTpv", "Serie_Inactiva = 'False'", "", False, True, "")
                    ' BuscarSerieTpv returns the chosen row, or Nothing when no row was chosen.
                    oRSeriesTpv = LookupService.BuscarSerieTpv(oDatosSeriesTpv)
                    If oRSeriesTpv IsNot Nothing Then
                        ' Only the Serie column of the chosen row is stored, as the parameter's
                        ' value.
                        oDefinicionParam.Valor = oRSeriesTpv.Serie
                    End If

                ElseIf iTipo = LlamadaBuscarSeriesTpvTipoDoc6 Then
                    ' This branch duplicates the 101 branch; only the filter passed to Fill
                    ' differs.
                    Dim oDatosSeriesTpv As New CapaDatos.DsSeriesTpv.SeriesTpvDataTable
                    Dim oAdaptador As New zTableAdapter
                    Dim oRSeriesTpv As CapaDatos.DsSeriesTpv.SeriesTpvRow
                    ' Same as the branch above, limited further to Tipo_Documento=6.
                    oAdaptador.Fill(oDatosSeriesTpv, "*", "SeriesTpv", "Serie_Inactiva = 'False' AND Tipo_Documento=6", "", False, True, "")
                    ' The lookup sees only document-type-6 series, so any row it returns belongs
                    ' to that type.
                    oRSeriesTpv = LookupService.BuscarSerieTpv(oDatosSeriesTpv)
                    If oRSeriesTpv IsNot Nothing Then
                        ' The Serie column is stored exactly as in the branch for type 101.
                        oDefinicionParam.Valor = oRSeriesTpv.Serie
                    End If

                ElseIf iTipo = LlamadaBuscarBoton Then
                    ' Like BuscarVentas, this dialog reports its result through sValor and its
                    ' cancel through bCanceled.
                    LookupService.BuscarBoton(sValor, bCanceled)
                    If Not bCanceled Then
                        oDefinicionParam.Valor = sValor
                    End If

                ElseIf iTipo = LlamadaBuscarFormasDePago Then
                    ' A positive code is stored as text. Zero or less stores "T", so the listing
                    ' receives "T" instead of a code.
                    LookupService.BuscarFormasDePago(iValor, bCanceled, True)
                    ' On cancel, the earlier value remains and "T" is not written.
                    If Not bCanceled Then
                        ' Worked case: a chosen code 5 stores "5", while a returned 0 stores "T".
                        If iValor > 0 Then
                            ' CStr turns the Integer code into text, so the listing always
                            ' receives a string from this branch.
                            oDefinicionParam.Valor = CStr(iValor)
                        Else
                            ' "T" takes the place of a code whenever the returned value is not
                            ' positive.
                            oDefinicionParam.Valor = "T"
                        End If
                    End If
                ElseIf iTipo = LlamadaBuscarClienteSDO Then
                    'BuscarClienteSDO
                    LookupService.BuscarClienteSDO(iValor, bCanceled)
                    ' Stored as an Integer rather than text, and only when above zero. A zero
                    ' result leaves Valor unchanged.
                    If Not bCanceled Then
                        If iValor > 0 Then
                            ' Unlike the payment-type branch, the Integer itself is stored here,
                            ' not its text.
                            oDefinicionParam.Valor = iValor
                        End If
                    End If

                Else
                    ' The two ElementoHostelero types differ only in their dialog and in how they
                    ' treat a zero result.
                    If iTipo = LlamadaBuscarElementoHostelero2 Then
                        LookupService.BuscarElementoHostelero_Tipo2(iValor, bCanceled)
                        If Not bCanceled Then
                            If iValor > 0 Then
                                ' Only a positive result replaces the earlier value.
                                oDefinicionParam.Valor = iValor
                            End If
                        End If
                    ElseIf iTipo = LlamadaBuscarElementoHostelero1 Then
                        ' Unlike type 2 above, the result is stored even when it is zero.
                        LookupService.BuscarElementoHostelero_Tipo1(iValor, bCanceled)
                        If Not bCanceled Then
                            ' Zero is written through as a value, overwriting whatever the
                            ' parameter held before.
                            oDefinicionParam.Valor = iValor
                        End If
                    Else

                        ' Each block below maps one search type to a table (sSelect) and a column
                        ' list (sCampos). bEntero marks the Num variants, whose choice is stored
                        ' as a Decimal from column 0. Txt variants store column 1. The blocks are
                        ' separate Ifs, so a later match overwrites an earlier one.
                        If iTipo = BuscarTerminalesNum Or iTipo = BuscarTerminalesTxt Then
                            ' With this column list, column 0 is Codigo and column 1 is
                            ' Descripcion, so the Txt variant stores the terminal's description.
                            sSelect = "Terminales"
                            sCampos = "Codigo,Descripcion,Codigo_Local"
                            If iTipo = BuscarTerminalesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        ' Or, not OrElse, evaluates both comparisons. Only the outcome matters
                        ' here.
                        If iTipo = BuscarClientesNum Or iTipo = BuscarClientesTxt Then
                            sSelect = "Clientes"
                            ' The column list depends on two settings. When both are on, the Alias
                            ' list wins because it is assigned later. When neither is on, the same
                            ' Alias list is used.
                            If AppConfiguration.UsaCamposClientePoblacion() Then
                                ' This list reaches the dialog only when the Alias setting is off.
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil,Nif"
                            End If
                            If AppConfiguration.UsaCamposClienteAlias() Then
                                ' In both Clientes lists, column 1 is Nombre_Fiscal, so whatever
                                ' the settings, BuscarClientesTxt stores the fiscal name.
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Alias,Nif,Codigo_Postal,Tel_Fijo,Tel_Movil"
                            End If
                            If Not AppConfiguration.UsaCamposClientePoblacion() AndAlso Not AppConfiguration.UsaCamposClienteAlias() Then
                                sCampos = "Codigo,Nombre_Fiscal,Nombre_Comercial,Alias,Nif,Codigo_Postal,Tel_Fijo,Tel_Movil"
                            End If

                            ' The same Num/Txt split decides between column 0 and column 1
                            ' whichever column list was chosen.
                            If iTipo = BuscarClientesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarClientesSDONum Or iTipo = BuscarClientesSDOTxt Then
                            ' Column 1 here is Nombre, so the Txt variant stores the customer's
                            ' name.
                            sSelect = "Clientes_SDO"
                            sCampos = "Codigo,Nombre,Direccion,Numero,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil"
                            If iTipo = BuscarClientesSDONum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarSalonesNum Then
                            ' A Num-only search, so bEntero is set without an Else.
                            sSelect = "Salones"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarDepartamentosNum Or iTipo = BuscarDepartamentosTxt Then
                            sSelect = "Departamentos"
                            ' Column 1 is Descripcion, not the abbreviated description that
                            ' follows it.
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada"
                            If iTipo = BuscarDepartamentosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarCallesNum Or iTipo = BuscarCallesTxt Then
                            sSelect = "Calles"
                            ' Column 1 in this list is Codigo_Zona, so BuscarCallesTxt stores the
                            ' zone code rather than Nombre_Calle.
                            sCampos = "Codigo,Codigo_Zona,Nombre_Calle,Num_Inicial_Par,Num_Final_Par,Num_Inicial_Impar,Num_Final_Impar"
                            If iTipo = BuscarCallesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarAgenciasTransporteNum Or iTipo = BuscarAgenciasTransporteTxt Then
                            sSelect = "Agencias_Transporte"
                            ' Column 1 is Nombre, which the Txt variant stores.
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarAgenciasTransporteNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarDefinicionMenuNum Or iTipo = BuscarDefinicionMenuTxt Then
                            sSelect = "DefinicionMenu"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionMenuNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarRelacionesPublicasNum Or iTipo = BuscarRelacionesPublicasTxt Then
                            sSelect = "Relaciones_Publicas"
                            ' The Txt variant stores Nombre.
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarRelacionesPublicasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPerfilesTerminalNum Then
                            ' The Num-only types from here onward set bEntero to True, so their
                            ' Decimal code comes from column 0.
                            sSelect = "Perfiles_Terminal"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarMedioDeCobrosNum Then
                            sSelect = "MedioDeCobros"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarTiposGastosNum Then
                            sSelect = "Tipos_Gastos"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarLocalesNum Then
                            sSelect = "Locales"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarFormasDePagoNum Then
                            ' This table search differs from the type 104 dialog: the chosen code
                            ' is stored as a Decimal and there is no "T" fallback.
                            sSelect = "FormasDePago"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If
                        If iTipo = BuscarTurnosNum Then
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sSelect = "Turnos"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarBonosCabeceraNum Then
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sSelect = "Bonos_Cabecera"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarRepresentantesNum Or iTipo = BuscarRepresentantesTxt Then
                            sSelect = "Representantes"
                            ' The Txt variant stores Nombre.
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarRepresentantesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarModistasNum Or iTipo = BuscarModistasTxt Then
                            sSelect = "Modistas"
                            ' The Txt variant stores Nombre.
                            sCampos = "Codigo,Nombre"
                            If iTipo = BuscarModistasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarComentariosNum Or iTipo = BuscarComentariosTxt Then
                            sSelect = "Comentarios"
                            ' Column 1 is Descripcion. Grupo is only shown in the dialog.
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada,Grupo"
                            If iTipo = BuscarComentariosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarZonasNum Then
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sSelect = "Zonas"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarTiposClientesNum Then
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sSelect = "Tipos_Clientes"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarFamiliasNum Or iTipo = BuscarFamiliasTxt Then
                            sSelect = "Familias"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarFamiliasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarSubFamiliasNum Or iTipo = BuscarSubFamiliasTxt Then
                            sSelect = "SubFamilias"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarSubFamiliasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarAlmacenesNum Or iTipo = BuscarAlmacenesTxt Then
                            sSelect = "Almacenes"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarAlmacenesNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarProveedoresNum Or iTipo = BuscarProveedoresTxt Then
                            sSelect = "Proveedores"
                            ' Column 1 is Nombre, so the Txt variant stores the supplier's name.
                            sCampos = "Codigo,Nombre,Codigo_Postal,Nif,Telefono"
                            If iTipo = BuscarProveedoresNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPoblacionesNum Then
                            sSelect = "Poblaciones"
                            ' Num-only, so only the Codigo column is stored; Poblacion and
                            ' Provincia are shown but never kept.
                            sCampos = "Codigo,Poblacion,Provincia"
                            bEntero = True
                        End If

                        If iTipo = BuscarConceptosCajaNum Or iTipo = BuscarConceptosCajaTxt Then
                            sSelect = "Conceptos_Caja"
                            ' Column 1 is Concepto, so the Txt variant stores that column rather
                            ' than Descripcion_Apunte.
                            sCampos = "Codigo,Concepto,Descripcion_Apunte"
                            If iTipo = BuscarConceptosCajaNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarTiposArticulosNum Then
                            sSelect = "Tipos_Articulos"
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarMarcasNum Then
                            sSelect = "Marcas"
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarGrupoComentariosNum Or iTipo = BuscarGrupoComentariosTxt Then
                            sSelect = "GrupoComentarios"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada"
                            If iTipo = BuscarGrupoComentariosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarArticulosNum Or iTipo = BuscarArticulosTxt Then
                            sSelect = "Articulos"
                            ' The Txt variant stores Descripcion, and the Num variant stores
                            ' Codigo through CDec.
                            sCampos = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
                            If iTipo = BuscarArticulosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarMotivosTraspasoNum Or iTipo = BuscarMotivosTraspasoTxt Then
                            sSelect = "MotivosDeTraspaso"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarMotivosTraspasoNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If

                        End If

                        If iTipo = BuscarTipoAlbaranCompraNum Then
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sSelect = "TipoAlbaranCompra"
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        If iTipo = BuscarDefinicionFastFoodNum Or iTipo = BuscarDefinicionFastFoodTxt Then
                            sSelect = "DefinicionFastFood"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionFastFoodNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If


                        If iTipo = BuscarCamarerosNum Then
                            ' Column 1 is Nombre, but as a Num-only type only Codigo is stored.
                            sSelect = "Camareros"
                            sCampos = "Codigo,Nombre"
                            bEntero = True
                        End If

                        ' Same table as BuscarCamarerosNum, but with a different column list.
                        If iTipo = BuscarCamarerosControlPresenciaNum Then
                            sSelect = "Camareros" 'Se puede hacer a partir de Personal tb.
                            ' The dialog shows the control-presence name column instead of Nombre.
                            sCampos = "Codigo,Nombre_ListadosControlPresencia"
                            bEntero = True
                        End If


                        'CRM Hosteleria
                        If iTipo = BuscarTemporadasCodigo Then
                            ' Both Temporadas types are text searches over the same table and
                            ' columns. They differ only in which column is stored.
                            sSelect = "Temporadas"
                            sCampos = "Codigo,Descripcion"
                            ' bEntero stays False for BuscarTemporadasCodigo. The column-0 choice
                            ' is made later by testing the type itself.
                            bEntero = False
                        End If

                        If iTipo = BuscarTemporadasTxt Then
                            sSelect = "Temporadas"
                            sCampos = "Codigo,Descripcion"
                            ' For this type, column 1 (Descripcion) is stored.
                            bEntero = False
                        End If

                        If iTipo = BuscarSugerenciasNum Or iTipo = BuscarSugerenciasTxt Then
                            sSelect = "Sugerencias"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarSugerenciasNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPerfilSuplementosNum Or iTipo = BuscarPerfilSuplementosTxt Then
                            sSelect = "Perfil_Suplementos_Cabecera"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarPerfilSuplementosNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarPlantillasPedAlbaNum Then
                            sSelect = "Plantillas_PedAlba_Cabecera"
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sCampos = "Codigo,Nombre"
                            bEntero = True
                        End If

                        If iTipo = BuscarDefinicionPacksNum Or iTipo = BuscarDefinicionPacksTxt Then
                            sSelect = "DefinicionPacks"
                            ' The Txt variant stores Descripcion.
                            sCampos = "Codigo,Descripcion"
                            If iTipo = BuscarDefinicionPacksNum Then
                                bEntero = True
                            Else
                                bEntero = False
                            End If
                        End If

                        If iTipo = BuscarGruposTerminalesNum Then
                            sSelect = "Grupos_De_Terminales_Cabecera"
                            ' Num-only, so the chosen Codigo is stored as a Decimal.
                            sCampos = "Codigo,Descripcion"
                            bEntero = True
                        End If

                        ' A text-only type, so the choice is taken from column 1.
                        If iTipo = BuscarMotivosModificacionControlPresenciaTxt Then
                            sSelect = "MotivosModificacion_ControlPresencia"
                            sCampos = "Codigo,Descripcion"
                            ' Set explicitly, though False is already the starting value of
                            ' bEntero.
                            bEntero = False
                        End If

                        ' If no block above matched, sSelect and sCampos are still empty strings
                        ' when passed to EnlaceDatos. Using disposes the dialog once the chosen
                        ' value has been read.
                        Using oBuscador As New zFormBuscador
                            ' The dialog receives the table and the column list chosen by the
                            ' matching block above.
                            oBuscador.EnlaceDatos(sSelect, sCampos, "", "", 1)

                            ' Only an OK result writes a value. The branch taken depends on the
                            ' type and on bEntero.
                            If oBuscador.ShowDialog = DialogResult.OK Then
                                ' BuscarTemporadasCodigo is told apart only here. Its bEntero is
                                ' False, yet it takes column 0 rather than column 1.
                                If iTipo = BuscarTemporadasCodigo Then
                                    ' Stored as returned with no CDec, unlike the other column-0
                                    ' case.
                                    oDefinicionParam.Valor = oBuscador.CodSeleccionadoN(0)
                                Else
                                    ' Worked case: BuscarFamiliasNum sets bEntero True and stores
                                    ' CDec of the chosen Codigo, while BuscarFamiliasTxt stores
                                    ' the chosen Descripcion.
                                    If bEntero Then
                                        ' CDec fails on a column-0 value that cannot convert to
                                        ' Decimal.
                                        oDefinicionParam.Valor = CDec(oBuscador.CodSeleccionadoN(0))
                                    Else
                                        ' bEntero is False here for every Txt type and for any
                                        ' type whose block never set it.
                                        oDefinicionParam.Valor = oBuscador.CodSeleccionadoN(1)

                                    End If
                                End If
                            Else
                                ' Any result other than OK counts as a cancel, and Valor keeps its
                                ' previous content.
                                bCanceled = True
                            End If

                        End Using
                    End If
                End If


            End If

        End Sub

    End Class
End Class
