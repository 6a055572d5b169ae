' Shows one customer record for editing or creation in a touch-friendly card. ShowCustomerDialog
' is the only entry point. It binds RMtoDat to ClientsDataSet, then either reads and locks an
' existing customer ("M") or creates and locks a new auto-numbered one ("A"). It registers search
' lookups and value settings per grid column in vClsRestAsigFiltros and applies them, and sets the
' grid's read layout. Cargar_GClientesTactil then turns band 0 into a single translated card. Once
' MostrarFormulario returns, the record is unlocked and vRecuperarDeOtroForm and vSalirPorMenu go
' back to the caller through the ByRef arguments.
Imports CapaUtil
Imports CapaUtil.zModTipos
Imports CapaUtil.zInterCU
Imports Traducs.Traducs

Partial Public Class ClientControlForm
    Inherits FormBaseVisual


    ''' <summary>
    ''' Reset to Nothing at the start of each ShowCustomerDialog call and handed back to the caller
    ''' through ElObjetoRetorno when the dialog ends or the layout step fails.
    ''' </summary>
    Dim vRecuperarDeOtroForm As Object
    ''' <summary>
    ''' False at the start of each call and set to True only when the read layout cannot be applied.
    ''' It is passed to Desbloquear and returned to the caller as vSalirCompleto.
    ''' </summary>
    Dim vSalirPorMenu As Boolean


    ''' <summary>
    ''' Captions that stay visible in the card. Cargar_GClientesTactil compares each entry, trimmed,
    ''' against the trimmed header captions before those captions are translated, so entries must
    ''' use the raw field names (for example "Nombre_Fiscal").
    ''' </summary>
    Dim vTexto() As String
    ''' <summary>
    ''' Keeps the mode of the current call ("M" or "A", or whatever the caller passed) after
    ''' ShowCustomerDialog has used its parameter.
    ''' </summary>
    Dim vTipoNuevaEdicio As String

    ''' <summary>
    ''' Collects the grid restriction and the per-column settings during ShowCustomerDialog. Nothing
    ''' takes effect until AsignarFiltrosEdicion applies them to the form.
    ''' </summary>
    Dim vClsRestAsigFiltros As zClsFoco

    ''' <summary>
    ''' The customer shown, read and saved through ClientsDataSet.
    ''' </summary>
    Private RMtoDat As New CustomerMaintenance(False, False, False, False, False)


    ''' <summary>
    ''' Opens the customer card and returns only after the dialog has been shown, or earlier when a
    ''' check fails. Modes: "M" edits the existing customer ElCodigoRecuperar, and "A" creates a new
    ''' auto-coded one. Any other value skips both branches and shows the form with no read or lock.
    ''' In "A" mode vCD_Tipo picks where DatosLlamada goes: 1 puts it in the landline field, 2 in
    ''' the mobile field, and any other value leaves both untouched.
    ''' </summary>
    Public Sub ShowCustomerDialog(ByRef ElObjetoRetorno As Object, ByRef vSalirCompleto As Boolean, ByVal ElCodigoRecuperar As Integer, ByVal vTipoNuevaEdicion As String, Optional ByVal vCD_Tipo As Integer = 0, Optional ByVal DatosLlamada As String = "")

        ' The card may change the cells of the shown record, but rows can be neither added nor
        ' deleted from the grid. Creation happens only through the "A" branch below.
        Dim vRestrGrid As New zClsRestriccion(zModTipos.TipoRes.GridEditable)

        vRestrGrid.GridPermitirBorrarLineas = False
        vRestrGrid.GridPermitirModificarLineas = True
        vRestrGrid.GridPermitirNuevasLineas = False


        Me.RMtoDat.AutoNuevoenVisto = True
        ' New records are allowed when either the administrator check or the package feature check
        ' passes. Both checks can only switch PermitirAltas to True, never back to False.
        If AppConfiguration.Administrador() Then
            Me.RMtoDat.PermitirAltas = True
        End If
        If AppConfiguration.IsPackageFeatureEnabled() Then
            Me.RMtoDat.PermitirAltas = True
        End If

        ' In unified mode the card button moves to a fixed spot and the copy-data button is shown.
        ' The column order chosen in Cargar_GClientesTactil follows the same flag.
        If AppState.GeneralParams.UnificarClientesSDO Then
            Me.ClientCardButton.Location = New Point(9, 96)
            Me.CopyDataButton.Visible = True
        End If

        ' Reset the return state so that values from an earlier call on this form are never handed
        ' back.
        vRecuperarDeOtroForm = Nothing
        vSalirPorMenu = False


        ' The binding must come before the read or the new-record step, because those steps fill
        ' the row that ClientsDataSet and the grid display.
        Me.RMtoDat.EnlazaConDataSet(Me.ClientsDataSet)


        Dim s_Codigo As String
        ' The integer key becomes its text form for LeerConBloqueo, for example 125 becomes "125".
        s_Codigo = ElCodigoRecuperar


        If vTipoNuevaEdicion = "M" Then
            ' The existence check comes before the locking read, so a missing customer reports
            ' message 6474 and a lock failure reports 11308. Both exits return before Desbloquear
            ' and leave the ByRef outputs as the caller passed them.
            If Not CustomerMaintenance.ExisteCliente(ElCodigoRecuperar) Then  'Situarme en el cliente que quiero editar
                zInterCU.MessageBoxOk(Traduc(6474), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
            If Not Me.RMtoDat.LeerConBloqueo(True, s_Codigo) Then
                zInterCU.MessageBoxOk(Traduc(11308), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        End If

        ' Only the field name "Codigo" is passed, with an empty value slot, so NuevoConAutocodigo
        ' fills in the code. Autonumerico is turned on just for that call and switched back to
        ' False once a code has been produced.
        If vTipoNuevaEdicion = "A" Then
            Dim vCampos7(0) As String
            Dim vCampos8(0) As Object
            vCampos7(0) = "Codigo"
            Me.RMtoDat.Autonumerico = True
            If Not Me.RMtoDat.NuevoConAutocodigo(vCampos7, vCampos8) Then
                MessageBoxOk(Traduc(14115), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                Me.RMtoDat.Autonumerico = False
            End If
            ' A new record is locked just like an edited one, so the Desbloquear after the dialog
            ' covers both modes. If the lock fails, the method exits before anything is unlocked.
            If Not Me.RMtoDat.Bloquear Then
                zInterCU.MessageBoxOk(Traduc(11308), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Else
                ' Every new customer starts with payment method 1. When the dialog was opened from
                ' a call, the caller's number goes to the field chosen by vCD_Tipo: with vCD_Tipo
                ' = 2 and DatosLlamada = "600111222", Tel_Movil gets "600111222" and Tel_Fijo
                ' stays empty.
                Me.RMtoDat.CustomerRow.Forma_Pago = 1
                If vCD_Tipo = 1 Then
                    Me.RMtoDat.CustomerRow.Tel_Fijo = DatosLlamada
                End If
                If vCD_Tipo = 2 Then
                    Me.RMtoDat.CustomerRow.Tel_Movil = DatosLlamada
                End If
            End If
        End If

        vTipoNuevaEdicio = vTipoNuevaEdicion

        ' 1-Clientes.Codigo_Postal
        Dim vRestr1 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        ' Each zClsRestriccion below attaches a search button to a column, backed by the named
        ' table and listing the given columns. The numbering in the comments follows the column
        ' list and has gaps.
        vRestr1.ColumnaBotonBusqueda = True
        vRestr1.SQL_Tabla = "Poblaciones"
        vRestr1.SQL_Columnas = "Codigo,Poblacion,Provincia"


        ' 2-Clientes.Forma_Pago
        Dim vRestr2 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr2.ColumnaBotonBusqueda = True
        vRestr2.SQL_Tabla = "FormasDePago"
        vRestr2.SQL_Columnas = "Codigo,Descripcion"

        ' 3-Clientes.Representante
        Dim vRestr3 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr3.ColumnaBotonBusqueda = True
        vRestr3.SQL_Tabla = "Representantes"
        vRestr3.SQL_Columnas = "Codigo,Nombre"

        ' 4-Clientes.Zona
        Dim vRestr4 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr4.ColumnaBotonBusqueda = True
        vRestr4.SQL_Tabla = "Zonas_Facturacion"
        vRestr4.SQL_Columnas = "Codigo,Descripcion"


        ' 6-Clientes.Codigo_Iva
        Dim vRestr6 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr6.ColumnaBotonBusqueda = True
        vRestr6.SQL_Tabla = "Iva"
        vRestr6.SQL_Columnas = "Codigo,Iva,Recargo"


        ' 10-Clientes.Tipo_Remesa
        Dim vRestr7 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr7.ColumnaBotonBusqueda = True
        vRestr7.SQL_Tabla = "Tipos_Remesas"
        vRestr7.SQL_Columnas = "Codigo,Descripcion"


        ' 15-Clientes.Tipo_Cliente
        Dim vRestr8 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr8.ColumnaBotonBusqueda = True
        vRestr8.SQL_Tabla = "Tipos_Clientes"
        vRestr8.SQL_Columnas = "Codigo,Descripcion"

        ' 16-Clientes.Relaciones_Publicas
        Dim vRestr9 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr9.ColumnaBotonBusqueda = True
        vRestr9.SQL_Tabla = "Relaciones_Publicas"
        vRestr9.SQL_Columnas = "Codigo,Nombre"

        ' 17-Clientes.ClienteDePago_EnTicketsPendientes
        Dim vRestr10 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr10.ColumnaBotonBusqueda = True
        vRestr10.SQL_Tabla = "Clientes"
        ' The search for the paying customer on pending tickets lists customers from the same
        ' Clientes table this form edits.
        vRestr10.SQL_Columnas = "Codigo,Nombre_Fiscal,Nombre_Comercial,Nif,Codigo_Postal,Tel_Fijo,Tel_Movil"

        Dim vRestr12 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr12.ColumnaBotonBusqueda = True
        vRestr12.SQL_Tabla = "Calles"
        ' The street search is shared by the main street-code column and the shipping street-code
        ' column.
        vRestr12.SQL_Columnas = "Codigo,Nombre_Calle,Num_Inicial_Par,Num_Final_Par,Num_Inicial_Impar,Num_Final_Impar,Codigo_Zona,Poblacion"

        Dim vRestr13 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        vRestr13.ColumnaBotonBusqueda = True
        vRestr13.SQL_Tabla = "Tarifas"
        vRestr13.SQL_Columnas = "Codigo,Descripcion"


        ' The grid-wide restriction is registered before the per-column entries. Each AddGridR
        ' call pairs a grid column key with a value argument and an optional search restriction
        ' (Nothing means no search button).
        vClsRestAsigFiltros.AddGrid(ClientsGrid, TipoRes.GridEditable, vRestrGrid)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "CodigoPaisResidencia_Cliente", TipoRes.Grid, 0, Nothing)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "TipoDocumento_Cliente", TipoRes.Grid, 1, Nothing)
        ' The postal-code search vRestr1 is reused below for Codigo_Postal_Envio_SDO, so both
        ' postal columns search the same Poblaciones table.
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Codigo_Postal", TipoRes.Grid, Nothing, vRestr1)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Forma_Pago", TipoRes.Grid, 1, vRestr2)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Tipo_Precio", TipoRes.Grid, 1, Nothing)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Descuento", TipoRes.Grid, 0, Nothing)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Representante", TipoRes.Grid, 1, vRestr3)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Zona", TipoRes.Grid, 1, vRestr4)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Codigo_Iva", TipoRes.Grid, 1, vRestr6)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Tipo_Remesa", TipoRes.Grid, 1, vRestr7)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Tipo_Cliente", TipoRes.Grid, 0, vRestr8)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Relaciones_Publicas", TipoRes.Grid, 0, vRestr9)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "ClienteDePago_EnTicketsPendientes", TipoRes.Grid, 0, vRestr10)
        ' This is the only column whose value argument is a date, zSQL.FechaMinima, rather than a
        ' small integer or Nothing.
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Fecha_Nacimiento", TipoRes.Grid, zSQL.FechaMinima, Nothing)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Hombre_Mujer", TipoRes.Grid, 2, Nothing)

        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Codigo_Postal_Envio_SDO", TipoRes.Grid, Nothing, vRestr1)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Codigo_Calle_SDO", TipoRes.Grid, 0, vRestr12)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Codigo_Calle_Envio_SDO", TipoRes.Grid, 0, vRestr12)
        vClsRestAsigFiltros.AddGridR(Me.ClientsGrid, "Tarifa_Cliente", TipoRes.Grid, 1, vRestr13)


        ' Applies every entry registered above to this form, using RMtoDat.Referencia and the
        ' binding source. Entries added after this call are not covered by it.
        vClsRestAsigFiltros.AsignarFiltrosEdicion(Me, Me.RMtoDat.Referencia, Me.ClientsBindingSource)


        ' Puts the registered controls into editing mode, which fits both "M" and "A" because the
        ' record has already been loaded and locked by now.
        vClsRestAsigFiltros.AsignarModoEdicion(zModTipos.TipoModoMto.EDICION, True)


        ' If the grid rejects its read layout, the record is unlocked and the failure is reported
        ' to the caller through vSalirCompleto = True before the form closes. The card is then
        ' never built or shown.
        If Not AsignarLayoutLectura() Then
            vSalirPorMenu = True
            Me.RMtoDat.Desbloquear(vSalirPorMenu)
            vSalirCompleto = vSalirPorMenu
            ElObjetoRetorno = vRecuperarDeOtroForm
            Me.Close()
            Exit Sub
        End If

        ' The card is built only after the filters and the read layout are in place.
        Cargar_GClientesTactil()


        zInterCU.MostrarFormulario(Me, Nothing)

        ' Runs once MostrarFormulario returns, releasing the lock taken by LeerConBloqueo or
        ' Bloquear. It then copies the return state into the caller's ByRef arguments.
        Me.RMtoDat.Desbloquear(vSalirPorMenu)
        ElObjetoRetorno = vRecuperarDeOtroForm
        vSalirCompleto = vSalirPorMenu


    End Sub

    ''' <summary>
    ''' Turns band 0 into a single-record card: shows only the columns listed in vTexto, translates
    ''' their captions, orders them and attaches the document-type and country drop-downs.
    ''' </summary>
    ''' <summary>
    ''' Gives the customers grid its read layout. False when the layout cannot be applied.
    ''' </summary>
    Private Function AsignarLayoutLectura() As Boolean
        ' Any exception thrown while setting the property is caught, so a failure here shows up
        ' only as False and ShowCustomerDialog handles it.
        Try
            Me.ClientsGrid.AsignarLayoutLectura = True
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Layout work is wrapped in SuspendLayout and ResumeLayout. Any exit added between them must
    ''' still reach ResumeLayout.
    ''' </summary>
    Private Sub Cargar_GClientesTactil()

        Dim i, j As Integer

        Me.ClientsGrid.SuspendLayout()

        ' All columns are hidden first, so only those that match vTexto become visible. Columns
        ' added to the data later stay hidden unless their caption is added to vTexto.
        For j = 0 To Me.ClientsGrid.DisplayLayout.Bands(0).Columns.Count - 1
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Hidden = True    ' Ocultamos todas las Columnas
        Next

        ' Every column is checked against every vTexto entry. The match uses trimmed captions, so
        ' "Nif " in vTexto still finds the Nif column.
        For j = 0 To Me.ClientsGrid.DisplayLayout.Bands(0).Columns.Count - 1
            For i = 0 To vTexto.GetUpperBound(0)
                If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption.Trim = vTexto(i).Trim Then
                    Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Hidden = False   ' Se visualizan las Columnas que se desean
                    Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Appearance.FontData.Name = "Arial"
                    ' Header font size scales with the screen height ratio and is rounded by CInt,
                    ' which rounds halves to even. With a ratio of 1.5, 9 × 1.5 = 13.5 gives 14.
                    Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Appearance.FontData.SizeInPoints = CInt(9 * ClsAutoScale.ProporcionHeight)
                End If

            Next
        Next

        ' Cell text scales the same way: with a ratio of 1.5, 11 × 1.5 = 16.5 rounds to even and
        ' gives 16.
        Me.ClientsGrid.DisplayLayout.Override.CellAppearance.FontData.SizeInPoints = CInt(11 * ClsAutoScale.ProporcionHeight)


        ' Card width follows the width ratio. With a ratio of 1.2, 430 × 1.2 = 516 pixels.
        Me.ClientsGrid.DisplayLayout.Bands(0).CardSettings.Width = CInt(430 * ClsAutoScale.ProporcionWidth)
        Me.ClientsGrid.DisplayLayout.Bands(0).CardView = True

        ' Translation happens after the visibility loop, because that loop compares against
        ' untranslated field names. Each If tests the caption as it stands at that moment, so a
        ' translated caption is never matched again by a later If.
        For j = 0 To Me.ClientsGrid.DisplayLayout.Bands(0).Columns.Count - 1

            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(3428)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Nombre_Fiscal" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(5629)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Nombre_Comercial" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(3748)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Alias" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9183)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Direccion" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(3993)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo_Postal" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9185)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Poblacion" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(3996)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Provincia" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(8025)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tel_Fijo" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9188)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tel_Movil" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9189)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "CodigoPaisResidencia_Cliente" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(18798)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "TipoDocumento_Cliente" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(2299)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Nif" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11315)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Descuento" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(4437)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Credito" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11316)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Cliente_Habitual" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9196)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tipo_Precio" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11317)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Aplicar_Tarifa_En_Venta" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9215)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "E_Mail" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(3983)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Observaciones" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(4006)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Pais" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11320)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Web" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9341)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Telefono2" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11321)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Fax" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(8024)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tipo_Cliente" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11324)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tarifa_Cliente" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11325)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo_Iva" Then
                ' The VAT column's caption joins a translated word with the tax's short name from
                ' the general parameters, separated by a space.
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(1) & " " & AppState.GeneralParams.Nombre_Impuesto_Corto
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Zona" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11328)
            End If

            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Representante" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11329)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Forma_Pago" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(5251)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Dia_Pago1" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11331)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Dia_Pago2" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11333)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tipo_Remesa" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11334)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Direccion2" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9380)
            End If

            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Relaciones_Publicas" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(9236)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "ClienteDePago_EnTicketsPendientes" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11336)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Fecha_Nacimiento" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11338)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Hombre_Mujer" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11339)
            End If

            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo_Calle_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10822)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Numero_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(5032)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo_Calle_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11381)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Direccion_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10933)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Numero_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10935)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Codigo_Postal_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(11384)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Poblacion_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10938)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tel_Fijo_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10971)
            End If
            If Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = "Tel_Movil_Envio_SDO" Then
                Me.ClientsGrid.DisplayLayout.Bands(0).Columns(j).Header.Caption = Traduc(10973)
            End If


        Next


        ' Positions are set by column key, not by caption, so the translation above does not
        ' affect them. Every key listed must exist in band 0, because Columns(key) is used without
        ' the Exists check applied further down.
        If Not AppState.GeneralParams.UnificarClientesSDO Then
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo").Header.VisiblePosition = 0
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nombre_Fiscal").Header.VisiblePosition = 1
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nombre_Comercial").Header.VisiblePosition = 2
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Alias").Header.VisiblePosition = 3
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle_SDO").Header.VisiblePosition = 4
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Direccion").Header.VisiblePosition = 5
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Direccion2").Header.VisiblePosition = 6
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Numero_SDO").Header.VisiblePosition = 7
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal").Header.VisiblePosition = 8
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Poblacion").Header.VisiblePosition = 9
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Provincia").Header.VisiblePosition = 10
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Pais").Header.VisiblePosition = 11
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle_Envio_SDO").Header.VisiblePosition = 12
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Direccion_Envio_SDO").Header.VisiblePosition = 13
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Numero_Envio_SDO").Header.VisiblePosition = 14
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal_Envio_SDO").Header.VisiblePosition = 15
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Poblacion_Envio_SDO").Header.VisiblePosition = 16
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo_Envio_SDO").Header.VisiblePosition = 17
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Movil_Envio_SDO").Header.VisiblePosition = 18
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo").Header.VisiblePosition = 19
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Telefono2").Header.VisiblePosition = 20
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Movil").Header.VisiblePosition = 21
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Fax").Header.VisiblePosition = 22
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("CodigoPaisResidencia_Cliente").Header.VisiblePosition = 23
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("TipoDocumento_Cliente").Header.VisiblePosition = 24
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nif").Header.VisiblePosition = 25
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Descuento").Header.VisiblePosition = 26
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Credito").Header.VisiblePosition = 27
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Cliente_Habitual").Header.VisiblePosition = 28
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tipo_Precio").Header.VisiblePosition = 29
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Aplicar_Tarifa_En_Venta").Header.VisiblePosition = 30
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tipo_Cliente").Header.VisiblePosition = 31
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tarifa_Cliente").Header.VisiblePosition = 32
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Iva").Header.VisiblePosition = 33
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Zona").Header.VisiblePosition = 34
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Representante").Header.VisiblePosition = 35
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Forma_Pago").Header.VisiblePosition = 36
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Dia_Pago1").Header.VisiblePosition = 37
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Dia_Pago2").Header.VisiblePosition = 38
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tipo_Remesa").Header.VisiblePosition = 39
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Relaciones_Publicas").Header.VisiblePosition = 40
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("E_Mail").Header.VisiblePosition = 41
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Web").Header.VisiblePosition = 42
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Observaciones").Header.VisiblePosition = 43
        End If


        ' The unified order puts the shipping-address block right after the fiscal identity
        ' fields. Columns such as Pais, Direccion2, Telefono2, Fax, Tipo_Cliente and the payment
        ' fields get no position here.
        If AppState.GeneralParams.UnificarClientesSDO Then
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo").Header.VisiblePosition = 0
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nombre_Fiscal").Header.VisiblePosition = 1
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nombre_Comercial").Header.VisiblePosition = 2
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle_SDO").Header.VisiblePosition = 3
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Direccion").Header.VisiblePosition = 4
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Numero_SDO").Header.VisiblePosition = 5
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal").Header.VisiblePosition = 6
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Poblacion").Header.VisiblePosition = 7
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Provincia").Header.VisiblePosition = 8
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo").Header.VisiblePosition = 9
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Movil").Header.VisiblePosition = 10
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("CodigoPaisResidencia_Cliente").Header.VisiblePosition = 11
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("TipoDocumento_Cliente").Header.VisiblePosition = 12
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Nif").Header.VisiblePosition = 13
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Calle_Envio_SDO").Header.VisiblePosition = 14
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Direccion_Envio_SDO").Header.VisiblePosition = 15
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Numero_Envio_SDO").Header.VisiblePosition = 16
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo_Postal_Envio_SDO").Header.VisiblePosition = 17
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Poblacion_Envio_SDO").Header.VisiblePosition = 18
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Fijo_Envio_SDO").Header.VisiblePosition = 19
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tel_Movil_Envio_SDO").Header.VisiblePosition = 20
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Alias").Header.VisiblePosition = 21
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Descuento").Header.VisiblePosition = 22
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Credito").Header.VisiblePosition = 23
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Cliente_Habitual").Header.VisiblePosition = 24
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Tipo_Precio").Header.VisiblePosition = 25
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Aplicar_Tarifa_En_Venta").Header.VisiblePosition = 26
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("E_Mail").Header.VisiblePosition = 27
            Me.ClientsGrid.DisplayLayout.Bands(0).Columns("Observaciones").Header.VisiblePosition = 28
        End If
        With Me.ClientsGrid.DisplayLayout
            .ValueLists.Add("Lista1")
            ' Document types are stored as codes 1 to 6 and shown as text. The column becomes a
            ' drop-down list, so only these six values can be picked.
            .ValueLists("Lista1").ValueListItems.Add(1, "N.I.F.")
            .ValueLists("Lista1").ValueListItems.Add(2, "ID Unión Europea")
            .ValueLists("Lista1").ValueListItems.Add(3, "Pasaporte")
            .ValueLists("Lista1").ValueListItems.Add(4, "ID en País de Residencia")
            .ValueLists("Lista1").ValueListItems.Add(5, "Certificado Residencia")
            .ValueLists("Lista1").ValueListItems.Add(6, "Otro Documento")
            .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            ' The list is attached only if the column exists, so a dataset without this field
            ' skips the list instead of failing.
            If .Bands(0).Columns.Exists("TipoDocumento_Cliente") Then
                .Bands(0).Columns("TipoDocumento_Cliente").ValueList = .ValueLists("Lista1")
                .Bands(0).Columns("TipoDocumento_Cliente").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If
        End With

        With Me.ClientsGrid.DisplayLayout
            .ValueLists.Add("Lista2")
            ' Code 0 is added first, with a blank text, so a customer with no country code still
            ' shows an entry. Countries follow in name order, each with Item1 as the stored code
            ' and Item2 as the shown text.
            .ValueLists("Lista2").ValueListItems.Add(0, " ")

            For Each tp In ControlFiscal.Paises.ListaPaisesOrdenadaPorNombre
                .ValueLists("Lista2").ValueListItems.Add(tp.Item1, tp.Item2)
            Next

            .ValueLists("Lista2").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            ' Country of residence becomes a drop-down limited to the blank entry plus the sorted
            ' country list, and it too is guarded by an Exists check.
            If .Bands(0).Columns.Exists("CodigoPaisResidencia_Cliente") Then
                .Bands(0).Columns("CodigoPaisResidencia_Cliente").ValueList = .ValueLists("Lista2")
                .Bands(0).Columns("CodigoPaisResidencia_Cliente").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If
        End With



        ' Only the first column in the band's collection is made read-only. The choice is by
        ' collection index, not by visible position or key.
        Me.ClientsGrid.DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ' The active row keeps a white background and only the active cell is highlighted, which
        ' makes the single editable field stand out in card view.
        Me.ClientsGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.White
        Me.ClientsGrid.DisplayLayout.Override.ActiveCellAppearance.BackColor = Color.LemonChiffon
        Me.ClientsGrid.DisplayLayout.Override.ActiveCellAppearance.ForeColor = Color.Black

        ' Only the first row gets the scaled height, since the card shows a single record. With a
        ' height ratio of 1.5, 25 × 1.5 = 37.5 rounds to even and gives 38. An empty grid skips
        ' this step.
        If Me.ClientsGrid.Rows.Count > 0 Then
            Me.ClientsGrid.Rows(0).Height = CInt(25 * ClsAutoScale.ProporcionHeight)
        End If
        ' New rows and deletions are turned off in the grid's override as well, matching the
        ' restriction registered through vRestrGrid in ShowCustomerDialog.
        Me.ClientsGrid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ClientsGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ClientsGrid.ResumeLayout()

    End Sub


End Class
