' Shows a scale's PLU map laid out over its keys in a modal dialog. The user moves over it with
' the arrow keys and picks a PLU by Space, mouse or zone click, can grow, shrink or hide the map,
' and can choose where an identifier number goes. Key PLUs are read per key number, with ten slots
' per key held in columns suffixed 0 to 9, and are drawn into PlusContainer. CargarDatosTotales
' builds a separate table, one row per PLU code, that the viewer and identifier buttons hand to
' the data layer. Whether the options panel is open is kept in OptionsButton's text, and Enter or
' the accept button closes the form with OK.
Imports CapaDatosProcesos
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports FormsBasicos
Imports Handys
Imports CapaDatos_Stocks
Imports Syncfusion.Shared

Public Class BalanceScreenForm

#Region "Variables de instancia"

    ''' <summary>
    ''' Combined PLU list with columns indexed by enuPlusConTeclas, holding one row per Plu_codigo;
    ''' CargarDatosTotales fills it and the viewer and identifier buttons pass it on.
    ''' </summary>
    Dim dtdatosTotales As DataTable

    Dim mCargaCorrecta As Boolean

    Dim mescondido As Boolean = False

    ''' <summary>
    ''' Identifier position chosen by the last identifier button pressed, as a
    ''' zPLUBalanza.enumTipoIdentificador value.
    ''' </summary>
    Dim mTipoIdentificador As Integer

    ''' <summary>
    ''' Number picked in the identifier dialog; it is set back to 0 when that dialog is cancelled
    ''' rather than keeping the earlier number.
    ''' </summary>
    Dim mNumeroIdentificador As Integer

    Dim mValorAuxiliar As Integer
#End Region

#Region "Constructor"

    Public Sub New()
        ' Creates the designer controls, PlusContainer included, which every handler below relies
        ' on.
        Me.InitializeComponent()
    End Sub

#End Region

#Region "Control de teclas pulsadas"

    ''' <summary>
    ''' Función que captura las teclas pulsadas para moverse por el mapa de PLUs en la autoventa
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' True tells WinForms the key was handled here; only the Else branch hands the key back
        ' unprocessed.
        ProcessCmdKey = True
        Select Case keyData
            Case Keys.Up
                PlusContainer.MovimientoArriba()
            Case Keys.Down
                PlusContainer.MovimientoAbajo()
            Case Keys.Left
                PlusContainer.MovimientoIzquierda()
            Case Keys.Right
                PlusContainer.MovimientoDerecha()
            Case Keys.Space
                ' Space selects only while the focused control shows the label of the PLU
                ' currently highlighted in the map, so Space typed into another control is
                ' swallowed without selecting anything.
                If Me.ActiveControl.Text = PlusContainer.Plu(PlusContainer.PluSelec).Etiqueta Then
                    Me.TeclaSelleccionada(PlusContainer.Plu(PlusContainer.PluSelec).Codigo)
                End If
            Case Keys.Enter
                ' Enter confirms the dialog exactly as the accept button does.
                Me.aceptar()

            Case Else
                ProcessCmdKey = False
        End Select

    End Function

#End Region


#Region "Utiles"

    Private Sub CargarDatosTotales()
        Dim DtPlusSobreTeclas As New DataTable

        ' Clears earlier rows so a reload does not keep stale entries; the table's columns must
        ' already exist.
        dtdatosTotales.Rows.Clear()

        'Recupero los datos sobre las teclas mostradas
        DtPlusSobreTeclas = CapaDatosProcesos.cBalanza.DatosColumnasBalanzaProductosSobreTeclas()

        For Each filateclas As DataRow In DtPlusSobreTeclas.Rows
            Dim NumeroTecla As Integer = filateclas.Item(CapaDatos.cBalanza.enuProductosSobreTeclas.Numero_tecla)
            Dim dvcolumnatec = New DataView(DtPlusSobreTeclas)
            ' Keeps only the rows for this key, e.g. key 5 gives the filter "Numero_tecla =5";
            ' only the first matching row is read below.
            dvcolumnatec.RowFilter = "Numero_tecla " & "=" & NumeroTecla
            Dim DtTeclas As DataTable = dvcolumnatec.ToTable()
            ' Each key holds up to ten PLU slots; slot 3, for example, is read from Plu_3,
            ' Plu_Imagen_3, Plu_Descripcion_3 and Plu_Precio_3.
            For contador = 0 To 9
                Dim columnacontador As String = "Plu_"
                Dim columnacontadorImg As String = "Plu_Imagen_"
                Dim columnacontadordesc As String = "Plu_Descripcion_"
                Dim columnacontadorprec As String = "Plu_Precio_"

                columnacontador = columnacontador + contador.ToString
                columnacontadorImg = columnacontadorImg + contador.ToString
                columnacontadordesc = columnacontadordesc + contador.ToString
                columnacontadorprec = columnacontadorprec + contador.ToString

                ' An empty slot has a null Plu_n column and is skipped, as is a key whose filter
                ' matched nothing.
                If (Not DtTeclas.Rows.Count = 0) AndAlso Not DtTeclas.Rows(0).IsNull(columnacontador) Then


                    'Leo si el plu está en el datagridview
                    Dim esta_en_el_datagrid As Boolean = False
                    ' Linear scan by Plu_codigo, so a PLU on several keys, or a key appearing in
                    ' several source rows, is added only once.
                    For Each filadata As DataRow In dtdatosTotales.Rows
                        If filadata.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo) = DtTeclas.Rows(0).Item(columnacontador) Then
                            esta_en_el_datagrid = True
                            Exit For
                        End If
                    Next
                    'Si no está en el datagrid, lo añado con 0 unidades de venta
                    If esta_en_el_datagrid = False Then
                        ' The For Each variable is reused to hold the new row for dtdatosTotales.
                        filateclas = dtdatosTotales.NewRow
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Id_registro) = 0
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo) = DtTeclas.Rows(0).Item(columnacontador)
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_imagen_carac) = DtTeclas.Rows(0).Item(columnacontadorImg)
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_descripcion_carac) = DtTeclas.Rows(0).Item(columnacontadordesc)
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_precio) = DtTeclas.Rows(0).Item(columnacontadorprec)
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Ubicacion_descripcion_caract) = ""
                        ' For key PLUs the keyboard code is the same value as the PLU code.
                        filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo_teclado) = DtTeclas.Rows(0).Item(columnacontador)

                        dtdatosTotales.Rows.Add(filateclas)

                    End If
                End If

            Next

        Next

        'Recupero los datos sobre los plus sin teclas
        Dim DtPlusSinTeclas As DataTable = CapaDatosProcesos.cBalanza.DatosColumnasBalanzaWindowsSinTeclas()

        ' PLUs with no key go through the same duplicate check, so a code already added from a key
        ' keeps its key row.
        For Each filams As DataRow In DtPlusSinTeclas.Rows
            Dim esta_en_el_datagrid As Boolean = False
            For Each filadata As DataRow In dtdatosTotales.Rows
                If filadata.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo) = filams.Item(CapaDatos.CBalanzasAutoservicio.enuProductosSinTeclas.Plu_codigo) Then
                    esta_en_el_datagrid = True
                    Exit For
                End If
            Next
            'Si no está en el datagrid, lo añado con 0 unidades de venta
            If esta_en_el_datagrid = False Then
                Dim filateclas As DataRow
                filateclas = dtdatosTotales.NewRow
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Id_registro) = 0
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo) = filams.Item(CapaDatos.CBalanzasAutoservicio.enuProductosSinTeclas.Plu_codigo)
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_imagen_carac) = filams.Item(CapaDatos.CBalanzasAutoservicio.enuProductosSinTeclas.Plu_imagen_carac)
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_descripcion_carac) = filams.Item(CapaDatos.CBalanzasAutoservicio.enuProductosSinTeclas.Plu_descripcion_carac)
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_precio) = filams.Item(CapaDatos.CBalanzasAutoservicio.enuProductosSinTeclas.Plu_precio)
                ' Marks the row as keyless, and its keyboard code is left empty.
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Ubicacion_descripcion_caract) = "Sin teclas"
                filateclas.Item(CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuPlusConTeclas.Plu_codigo_teclado) = Nothing

                dtdatosTotales.Rows.Add(filateclas)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Redraws the map from the key data alone, without reading dtdatosTotales;
    ''' FiltrarPorImporteUnidades decides per PLU whether it is left out.
    ''' </summary>
    Private Sub Visualizar_PLUs_Sobre_Teclas_Autoventas(ByVal pIgnoraProductosSinVenta As Boolean)

        'Limpio la pantalla
        PlusContainer.LimpiarPLUs()

        '-----Monto el mapa de PLUs sobre la teclas-----------

        Dim DtPlusSobreTeclas As New DataTable

        'Recupero los datos sobre las teclas mostradas
        DtPlusSobreTeclas = CapaDatosProcesos.cBalanza.DatosColumnasBalanzaProductosSobreTeclas()

        For Each filateclas As DataRow In DtPlusSobreTeclas.Rows
            Dim NumeroTecla As Integer = filateclas.Item(CapaDatos.cBalanza.enuProductosSobreTeclas.Numero_tecla)
            Dim dvcolumnatec = New DataView(DtPlusSobreTeclas)

            'Selecciono la columna que me interesa
            dvcolumnatec.RowFilter = "Numero_tecla " & "=" & NumeroTecla

            Dim DtTeclas As DataTable = dvcolumnatec.ToTable()

            ' Same ten-slot reading as CargarDatosTotales; the slot index becomes the PLU's
            ' position on its key.
            For PluenTecla As Integer = 0 To 9
                Dim columnacontador As String = "Plu_"
                Dim columnacontadorImg As String = "Plu_Imagen_"
                Dim columnacontadordesc As String = "Plu_Descripcion_"
                Dim columnacontadorprec As String = "Plu_Precio_"

                columnacontador = columnacontador + PluenTecla.ToString
                columnacontadorImg = columnacontadorImg + PluenTecla.ToString
                columnacontadordesc = columnacontadordesc + PluenTecla.ToString
                columnacontadorprec = columnacontadorprec + PluenTecla.ToString

                If (Not DtTeclas.Rows.Count = 0) AndAlso Not DtTeclas.Rows(0).IsNull(columnacontador) Then

                    If Not FiltrarPorImporteUnidades(DtTeclas.Rows(0).Item(columnacontador), pIgnoraProductosSinVenta) Then
                        Dim Datos_Producto As New PlU_Sobre_Tecla_Balanza
                        ' The label joins description and price with a space, e.g. "APPLES 2.50";
                        ' the Space key compares against this label.
                        Dim etiqueta As String = DtTeclas.Rows(0).Item(columnacontadordesc) & " " & DtTeclas.Rows(0).Item(columnacontadorprec)

                        Datos_Producto.texto = DtTeclas.Rows(0).Item(columnacontadordesc)
                        Datos_Producto.etiqueta = etiqueta
                        Datos_Producto.posicion = PluenTecla

                        Datos_Producto.tecla = NumeroTecla
                        Datos_Producto.image = Nothing
                        Datos_Producto.codigo = DtTeclas.Rows(0).Item(columnacontador)
                        ' Code is stored both as codigo and as tag, and CargarPLUPorCodigoPLU
                        ' later looks PLUs up by that code.
                        Datos_Producto.tag = DtTeclas.Rows(0).Item(columnacontador)
                        Datos_Producto.toolTip = DtTeclas.Rows(0).Item(columnacontadordesc)
                        Datos_Producto.posicionx = Nothing
                        Datos_Producto.posiciony = Nothing
                        Datos_Producto.Tipo = CapaUtil.zPLUBalanza.enumTipoPLU.producto
                        Datos_Producto.color = Nothing

                        PlusContainer.ColocarPLUSobreTecla(Datos_Producto)

                    End If

                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Función que comprueba si un PLU hay que dibujarlo o no dependiendo de si ignora los productos sin venta y sus unidades
    ''' </summary>
    ''' <param name="pCodigoPlu"></param>
    ''' <param name="pIgnoraProductosSinVenta"></param>
    ''' <returns></returns>
    Private Function FiltrarPorImporteUnidades(ByVal pCodigoPlu As String, ByVal pIgnoraProductosSinVenta As Boolean) As Boolean
        ' True means leave the PLU out of the map and False means draw it.
        Dim retorno As Boolean = True

        'Compruebo si ignora los productos sin venta
        If Not pIgnoraProductosSinVenta Then
            ' When products without sales are not ignored, every PLU is drawn.
            retorno = False
        Else
            Dim dcimporte, dcunidades As Decimal
            If dcimporte <> 0 Or dcunidades <> 0 Then
                Return False
            Else
                Return True
            End If

        End If

        Return retorno
    End Function


#End Region

#Region "Control de flechas pulsadas con estado de foco"

    Private Sub TeclaSelleccionada(ByVal pCodigoPlu As String)

        ' Every selection path, whether Space, single click, multi-click or zone click, ends here
        ' with a PLU code.
        Me.PlusContainer.CargarPLUPorCodigoPLU(pCodigoPlu)

    End Sub


#End Region

#Region "Control de click de ratón"

    Private Sub PLUs_PLUPulsado(ByVal pCodigoPlu As String) Handles PlusContainer.PLUPulsado

        TeclaSelleccionada(pCodigoPlu)

    End Sub

    Private Sub PLUs_PLUsPulsado(ByVal pListaCodigoPLUs() As String) Handles PlusContainer.PLUsPulsado

        ' Only the first code of a multiple selection is used, so an empty array would raise an
        ' index error.
        TeclaSelleccionada(pListaCodigoPLUs(0))

    End Sub

    Private Sub PLUs_ZoneClic(codigo_zone As String) Handles PlusContainer.ZoneClic

        ' A zone's code is passed on as if it were a PLU code.
        TeclaSelleccionada(codigo_zone)

    End Sub

#End Region

#Region "Control de Botones"
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Closes without setting DialogResult, so the caller does not get OK.
        Me.Close()
    End Sub

    Private Sub aceptar()
        ' Setting DialogResult before Close lets ShowDialog return OK to the caller.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcceptButton.Click
        Me.aceptar()
    End Sub

    Private Sub BtnGrande_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeButton.Click
        PlusContainer.MasGrande()
    End Sub

    Private Sub BtnPequenyo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmallButton.Click
        PlusContainer.MasPequenyo()
    End Sub

    Private Sub BtnOpciones_Click(sender As Object, e As EventArgs) Handles OptionsButton.Click
        Me.OcultarMostrarOpciones()

    End Sub

    Private Sub BtnOcultar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideButton.Click
        PlusContainer.OcultarIlusiones()
    End Sub

    Private Sub BtnVisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewerButton.Click
        ' PerformClick runs the OptionsButton handler, which toggles the panel; it closes the menu
        ' only when the menu is open.
        Call CerrarMenuOpciones()

        Dim dtEtiquetasExternas As New DataTable
        ' Fills dtEtiquetasExternas from the combined PLU list, which must already be loaded.
        CapaDatosProcesos.CBalanzasAutoservicio.MarcarPLUsConEtiqueta_Externa(dtdatosTotales, dtEtiquetasExternas)

        ' Passes Plu_codigo twice as the column arguments of the list view.
        Dim FormularioAMostrar As New Formsbasicos.FormHTML_SeleccionListView(dtEtiquetasExternas, CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuEtiquetasExternas.Plu_codigo, CapaDatos_Comunicaciones.CBalanzasAutoservicio.enuEtiquetasExternas.Plu_codigo)
        FormularioAMostrar.ShowDialog()
        ' Disposed by hand because a form shown with ShowDialog is not disposed on close.
        FormularioAMostrar.Dispose()
    End Sub

    Private Sub BtnSuperiorIdentificador_Click(sender As Object, e As EventArgs) Handles TopMarginButton.Click
        ' The identifier type is stored before the dialog, so cancelling keeps the new type
        ' together with number 0.
        Me.mTipoIdentificador = CapaUtil.zPLUBalanza.enumTipoIdentificador.Numero_superior

        Call CerrarMenuOpciones()

        'Mostrar/ocultar botones interiores para la selección del número identificador para el plu
        Call MostrarBotonMargenIdentificador(TopMarginButton)

        Dim dtEliminar As DataTable
        CapaDatosProcesos.CBalanzasAutoservicio.EliminarPLUsConEtiqueta_Externa(dtdatosTotales, dtEliminar)

        ' Prompts for the number to place at the top of the PLU, with 1, 99 and 0 passed to
        ' FormSeleccionarNumero.
        Dim frm As New FormsUtilidades.FormSeleccionarNumero("Número identificador a añadir en la parte superior del plu: ", 1, 99, 0)
        If frm.ShowDialog() = DialogResult.OK Then
            Dim numeroidentificador As Integer = frm.numeroseleccionado
            mNumeroIdentificador = numeroidentificador
        Else
            Me.mNumeroIdentificador = 0


        End If
        frm.Dispose()

        ' Redraws the map in the ignore-products-without-sales mode after the identifier choice.
        Visualizar_PLUs_Sobre_Teclas_Autoventas(True)

    End Sub
    Private Sub BtnCentroIdentificador_Click(sender As Object, e As EventArgs) Handles CenterButton.Click
        ' Same sequence as the top button, but for the central position.
        Me.mTipoIdentificador = CapaUtil.zPLUBalanza.enumTipoIdentificador.Numero_central

        Call CerrarMenuOpciones()

        'Mostrar/ocultar botones interiores para la selección del número identificador para el plu
        Call MostrarBotonMargenIdentificador(CenterButton)

        Dim dtEliminar As DataTable
        CapaDatosProcesos.CBalanzasAutoservicio.EliminarPLUsConEtiqueta_Externa(dtdatosTotales, dtEliminar)


        Dim frm As New FormsUtilidades.FormSeleccionarNumero("Número identificador a añadir en la parte central del plu: ", 1, 99, 0)
        If frm.ShowDialog() = DialogResult.OK Then
            Dim numeroidentificador As Integer = frm.numeroseleccionado
            Me.mNumeroIdentificador = numeroidentificador
        Else
            Me.mNumeroIdentificador = 0


        End If
        frm.Dispose()

        Visualizar_PLUs_Sobre_Teclas_Autoventas(True)

    End Sub

    Private Sub BtnSinIdentificador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoIdButton.Click
        ' No number dialog here; mNumeroIdentificador keeps whatever value it already held.
        Me.mTipoIdentificador = CapaUtil.zPLUBalanza.enumTipoIdentificador.Not_identificador

        Call CerrarMenuOpciones()

        'Mostrar/ocultar botones interiores para la selección del número identificador para el plu
        Call MostrarBotonMargenIdentificador(NoIdButton)

        'Elimino los productos con etiquetas externas
        Dim dtEliminar As DataTable
        CapaDatosProcesos.CBalanzasAutoservicio.EliminarPLUsConEtiqueta_Externa(dtdatosTotales, dtEliminar)

        Visualizar_PLUs_Sobre_Teclas_Autoventas(True)

    End Sub

    Private Sub CerrarMenuOpciones()
        ' Goes through the button handler so the button text and Panel1 visibility stay in step.
        Me.OptionsButton.PerformClick()
    End Sub
#End Region

#Region "Opciones de configuración"

    Private Sub OcultarMostrarOpciones()
        ' The button text is the only record of the panel's state: "OPC" means closed and "X"
        ' means open.
        If OptionsButton.Text = "OPC" Then
            Call DespleagarMenuOpciones()

        Else
            Call EsconderMenuOpciones()
        End If

    End Sub

    Private Sub DespleagarMenuOpciones()
        OptionsButton.Text = "X"
        Panel1.Visible = True

    End Sub

    Private Sub EsconderMenuOpciones()
        OptionsButton.Text = "OPC"
        Panel1.Visible = False

    End Sub

    ''' <summary>
    ''' Among the Panel2 buttons whose type is exactly TellaNoBotonSinFoco, hides those whose Tag
    ''' equals the chosen button's Tag and shows the rest.
    ''' </summary>
    Private Sub MostrarBotonMargenIdentificador(pbtn As CapaUtil.TellaNoBotonSinFoco)
        Dim btn As CapaUtil.TellaNoBotonSinFoco

        For Each z As Control In Panel2.Controls
            If z.GetType Is GetType(CapaUtil.TellaNoBotonSinFoco) Then
                btn = CType(z, CapaUtil.TellaNoBotonSinFoco)
                If btn.Tag = pbtn.Tag Then
                    btn.Visible = False
                Else
                    btn.Visible = True
                End If
            End If

        Next

        ' The chosen button shares its own Tag, so the loop hid it, and this line makes it visible
        ' again.
        pbtn.Visible = True

    End Sub

#End Region

End Class
