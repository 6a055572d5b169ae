Imports System.Data.SqlClient
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.zModTiposTPV
Imports System.Linq

Partial Public Class PriceModificationForm
    Inherits FormBaseVisualConPie
#Region "Declaraciones"
    Private _dtrArtConf As DsParametrosTpv.Tpv_ArticulosRow
    Private _dtPreciosRespaldo As DsInformesPuente.DtPreciosDataTable
    ''' <summary>
    ''' One flag per tariff, index 0 for price 1 up to 4 for price 5. A set flag blocks that
    ''' tariff's button until its price is recovered.
    ''' </summary>
    Private _vpresionado(4) As Boolean

    'Para que el formulario no se pueda cerrar hasta que no se presione el botón de aceptar o bien el de cancel
    Private Sub FormTpvModifPrecios_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Comprobamos si se puede cerrar el formulario:
        'Si aún no se ha presionado ni el boton aceptar ni el botón cancelar, solo saldrá del formulario
        'si se presiona el botón cancelar o la X de la esquina del formulario
        If Not (CType(vEstadoBoton, Boolean) = True OrElse (CType(vCancelado, String) = "S")) Then
            ' Only non-user closes are held back while neither Accept nor Cancel has run. The
            ' first one is refused and sets vCancelado to "S", so a second one goes through;
            ' closing with the X always passes.
            If e.CloseReason <> CloseReason.UserClosing Then
                vCancelado = "S"
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Every close that is allowed leaves vCancelado as "N".
        vCancelado = "N"
    End Sub

#End Region

#Region "Propiedades"
    Public Property DtrArtConf() As DsParametrosTpv.Tpv_ArticulosRow
        Get
            Return Me._dtrArtConf
        End Get
        Set(ByVal value As DsParametrosTpv.Tpv_ArticulosRow)
            Me._dtrArtConf = value
        End Set
    End Property
#End Region

#Region "Funciones"
    Private Sub FormTpvModifPrecios_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Se pasan las labels de los precios a un array
        Dim labelsPrecios() As Label = New Label() {PriceValueLabel1, PriceValueLabel2, PriceValueLabel3, PriceValueLabel4, PriceValueLabel5}
        'dar formato a los labels que contienen los precios
        For Each Etiquetas As Label In labelsPrecios
            Etiquetas.Font = New Font("Arial", 12, FontStyle.Bold)
            Etiquetas.ForeColor = Color.DarkBlue
            ' The designer leaves these Tags as "", so all five labels get styled unless a Tag is
            ' set to "NO" first.
            If Etiquetas.Tag <> "NO" Then
                Etiquetas.BorderStyle = BorderStyle.FixedSingle
                Etiquetas.BackColor = Color.GhostWhite
                Etiquetas.TextAlign = ContentAlignment.MiddleRight
            End If
        Next

        CodeValueLabel.RightToLeft = RightToLeft.Yes
        DescriptionValueLabel.RightToLeft = RightToLeft.Yes

        Grid.RowConnectorColor = Color.Navy

        vAbrirFormularioModoOculto = True
        Me.Bloqueo = MotivoBloqueo.BloqueoEfectuadoDesdeProgramador
        vEstadoBoton = False 'VARIABLE PUBLICA --> ME INDICA EL ESTADO DEL BOTON: SI USUARIO HA PULSADO ENTER O ESC EN ESTE FORMULARIO
        vCancelado = "N"    ' VARIABLE PUBLICA--> FLAG PARA SABER SI EL USUARIO HA PULSADO EL BOTON ESC

        'Sombear activo de la grid para que se sepa cual de la lista has sombreado y selecionado para cambiarle el precio
        Grid.DisplayLayout.Override.SelectedRowAppearance.BackColor = Color.Yellow
        Grid.DisplayLayout.Override.SelectedRowAppearance.BackColor2 = Color.Yellow
        Dim Apariencia25 As New Appearance
        Apariencia25.BackColor = Color.DarkGray
        Apariencia25.BackColor2 = Color.DarkGray
        Grid.DisplayLayout.Override.SelectedRowAppearance = Apariencia25


        'Poner el font a la fuente del grid
        Dim ff As New System.Drawing.Font("Arial", 11, FontStyle.Regular)
        Grid.DisplayLayout.Override.RowAppearance.FontData.Name = ff.Name
        Grid.DisplayLayout.Override.RowAppearance.FontData.SizeInPoints = ff.Size
        'Poner el font en negrita a las cabeceras
        Grid.SetFontCabeceras(Me.Font, True)

        'TRASLADO NATURALEZA PRECIOS POR EL GRID
        With Grid.DisplayLayout
            .Override.RowAppearance.ForeColor = Color.Navy
            .Override.RowAppearance.FontData.Bold = DefaultableBoolean.True
            .Override.CellAppearance.ForeColor = Color.Navy
            .Override.CellAppearance.FontData.Bold = DefaultableBoolean.True
        End With

        'Se cargan los datos del artículo en las etiquetas
        Me.CodeValueLabel.Text = _dtrArtConf.Codigo
        Me.DescriptionValueLabel.Text = _dtrArtConf.Descripcion
        ' With "##,##0.00", 1234.5 shows as 1,234.50. The separators follow the current culture.
        Me.PriceValueLabel1.Text = Format(_dtrArtConf.PVP1, "##,##0.00")
        Me.PriceValueLabel2.Text = Format(_dtrArtConf.PVP2, "##,##0.00")
        Me.PriceValueLabel3.Text = Format(_dtrArtConf.PVP3, "##,##0.00")
        Me.PriceValueLabel4.Text = Format(_dtrArtConf.PVP4, "##,##0.00")
        Me.PriceValueLabel5.Text = Format(_dtrArtConf.PVP5, "##,##0.00")

        'Colocar botones tambien con la lista de precios segun las diferentes tarifas
        BotonesPrecio()

        ' Clears any price left by an earlier use of the shared variable before the backup prices
        ' are read.
        vPrecioSeleccionadoTpv = 0

        'Se cogen los precios originales
        _dtPreciosRespaldo = GetPreciosTablaArticulo(_dtrArtConf.Codigo, cAlmacen)

        ':::::: Configurar GRID ::::::::

        'Escribir contenido del grid
        EscribirEnGrid()

        'Configurar fuente grid ingredientes del escadallo
        Grid.SetFont(New Font("Arial", 10, FontStyle.Regular))

        'Configurar tamaño columnas
        Grid.DisplayLayout.Bands(0).Columns("Codigo").Width = 0
        ' Width zero and Hidden together keep the code column out of view even if the layout is
        ' reapplied.
        Grid.DisplayLayout.Bands(0).Columns("Codigo").Hidden = True

        Grid.WidthCol("Codigo", 0)
        Grid.WidthCol("Linea", 0)
        Grid.WidthCol("PLU", 1)
        Grid.WidthCol("Descripcion", 300)
        Grid.WidthCol("Precio", 80)

        Grid.SetApariencia("Precio", HAlign.Right)
        Grid.SetApariencia("Descripcion", HAlign.Left)

    End Sub

    ''' <summary>
    ''' Configurar botones tarifas
    ''' </summary>
    Private Sub BotonesPrecio()
        Dim vRss As RsTarifasDatos
        Dim vRo As DataRowCollection
        Dim vContador As Integer
        Dim vCols As Integer

        'Configurar botones tarifas y descripcion tarifa
        vRss = New RsTarifasDatos
        vRo = vRss.SelecTarifas
        vCols = vRo.Count

        For vContador = 1 To 5
            Select Case vContador
                Case 1
                    ' The setting is trimmed and compared case-sensitively. Only an exact "TOTAL"
                    ' gives the button the "TOTAL" Tag, which cambiarValorBotonSegunPrecio checks
                    ' later.
                    Select Case _dtrArtConf.EstablecerPrecio1.Trim
                        Case "TOTAL"
                            Me.ChangePrice1Button.Tag = "TOTAL"
                            Me.ChangePrice1Button.Text = "VARIOS"
                        Case Else
                            Me.ChangePrice1Button.Tag = "1"
                            Me.ChangePrice1Button.Text = _dtrArtConf.NombrePrecio1
                    End Select
                Case 2
                    Select Case _dtrArtConf.EstablecerPrecio2.Trim
                        Case "TOTAL"
                            Me.ChangePrice2Button.Tag = "TOTAL"
                            Me.ChangePrice2Button.Text = "VARIOS"
                        Case Else
                            Me.ChangePrice2Button.Tag = "2"
                            Me.ChangePrice2Button.Text = _dtrArtConf.NombrePrecio2
                    End Select
                Case 3
                    Select Case _dtrArtConf.EstablecerPrecio3.Trim
                        Case "TOTAL"
                            Me.ChangePrice3Button.Tag = "TOTAL"
                            Me.ChangePrice3Button.Text = "VARIOS"
                        Case Else
                            Me.ChangePrice3Button.Tag = "3"
                            Me.ChangePrice3Button.Text = _dtrArtConf.NombrePrecio3
                    End Select
                Case 4
                    Select Case _dtrArtConf.EstablecerPrecio4.Trim
                        Case "TOTAL"
                            Me.ChangePrice4Button.Tag = "TOTAL"
                            Me.ChangePrice4Button.Text = "VARIOS"
                        Case Else
                            Me.ChangePrice4Button.Tag = "4"
                            Me.ChangePrice4Button.Text = _dtrArtConf.NombrePrecio4
                    End Select
                Case 5
                    Select Case _dtrArtConf.EstablecerPrecio5.Trim
                        Case "TOTAL"
                            Me.ChangePrice5Button.Tag = "TOTAL"
                            Me.ChangePrice5Button.Text = "VARIOS"
                        Case Else
                            Me.ChangePrice5Button.Tag = "5"
                            Me.ChangePrice5Button.Text = _dtrArtConf.NombrePrecio5

                    End Select
            End Select
        Next vContador

    End Sub

    ' SUB PARA AÑADIR NUEVO PRECIO
    Private Sub AddRowGrid(vPrecio As Double)
        Try
            ' The shared selected price is overwritten on every call, so the last call decides the
            ' final value.
            vPrecioSeleccionadoTpv = vPrecio
            ZTecladoTpv.ActualizarPrecioCuadroEscribirTecla()

            'sombrear todas las filas a partir de la acualizada
            Grid.ActiveRow.Refresh()

        Catch ex As Exception
            ' Errors are shown here and not rethrown, so callers carry on after a failed call.
            MsgBoxOk("Error AddRowGrid", ex.Message, TipoMsgBox.errores)
        End Try
    End Sub
#End Region

#Region "Eventos"

    'PARA ACTIVAR EL CAMBIO DE PRECIO DE LA FILA DE LA GRID ACTIVA PREVIAMENTE SOMBREADA Y SELECCIONADA
    Private Sub BtnCambioPrecio1_Click(sender As Object, e As EventArgs) Handles ChangePrice1Button.Click
        'PROTEGIDO PARA QUE SI QUE IGUAL A ACTIVA, SOLO ENTRE A SUMAR POR EL TECLADO 1 VEZ
        If _vpresionado(0) = True Then Exit Sub
        ' Set before AddRowGrid runs, so the tariff stays blocked even if AddRowGrid reports an
        ' error.
        _vpresionado(0) = True
        'SOLO CONTEMPLA PRECIOS SIMPLES SIN % 
        AddRowGrid(Math.Round(CDec(_dtrArtConf.PVP1), 2))

    End Sub
    Private Sub BtnCambioPrecio2_Click(sender As Object, e As EventArgs) Handles ChangePrice2Button.Click
        If _vpresionado(1) = True Then Exit Sub
        _vpresionado(1) = True
        AddRowGrid(CType(Math.Round(CDec(_dtrArtConf.PVP2), 2), Double))
    End Sub
    Private Sub BtnCambioPrecio3_Click(sender As Object, e As EventArgs) Handles ChangePrice3Button.Click
        If _vpresionado(2) = True Then Exit Sub
        _vpresionado(2) = True
        AddRowGrid(CType(Math.Round(CDec(_dtrArtConf.PVP3), 2), Double))
    End Sub
    Private Sub BtnCambioPrecio4_Click(sender As Object, e As EventArgs) Handles ChangePrice4Button.Click
        If _vpresionado(3) = True Then Exit Sub
        _vpresionado(3) = True
        AddRowGrid(CType(Math.Round(CDec(_dtrArtConf.PVP4), 2), Double))
    End Sub
    Private Sub BtnCambioPrecio5_Click(sender As Object, e As EventArgs) Handles ChangePrice5Button.Click
        If _vpresionado(4) = True Then Exit Sub
        _vpresionado(4) = True
        AddRowGrid(CType(Math.Round(CDec(_dtrArtConf.PVP5), 2), Double))
    End Sub


    'BOTONES PARA CAMBIAR TODOS LOS PRECIOS AL MISMO TIEMPO
    Private Sub BtnCambiarTodos_Click(sender As Object, e As EventArgs) Handles ChangeAllButton.Click
        Try
            ' Unlike the single-tariff buttons, these calls neither round nor check or set the
            ' _vpresionado flags. Price 5 ends up as the selected price.
            AddRowGrid(CDec(_dtrArtConf.PVP1))
            AddRowGrid(CDec(_dtrArtConf.PVP2))
            AddRowGrid(CDec(_dtrArtConf.PVP3))
            AddRowGrid(CDec(_dtrArtConf.PVP4))
            AddRowGrid(CDec(_dtrArtConf.PVP5))
        Catch ex As Exception
            ' Only the CDec conversions can land here, because AddRowGrid handles its own errors.
            ' InicializarPrecio is then skipped.
            Exit Sub
        End Try
        'Al acabar si hay algún total desbloquear su botón
        InicializarPrecio()
    End Sub

    'ACTUALIZAR DECISION PRECIOS EN PANTALLA. PDTE ARCHIVO Y DE PASO SI IMPORTE CON % ACTUALIZAR ADEMAS EN GRID PRECIOS INGREDIENTES
    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles AcceptButton.Click
        Try
            'Para verificar que existe el campo precio1 en la tabla
            Dim vExisteCampo As Boolean = False
            'Se recorre las columnas de la tabla para encontrar el nombre 'PRECIO!' 
            For x As Integer = 0 To vDtTpvArticulos.Columns.Count - 1
                ' Contains is case-sensitive, so only column names holding "PRECIO" in upper case
                ' count.
                If vDtTpvArticulos.Columns(x).ColumnName.Contains("PRECIO") Then
                    vExisteCampo = True
                End If
            Next
            'Si existe el campo en la tabla entonces se puede hacer (sino se queda solo con los labels:)
            If vExisteCampo Then
                'Se buscan y borran las filas cuya cantidad sea 0
                For i As Int32 = vDtTpvArticulos.Rows.Count - 1 To 0 Step -1
                    ' Rows are walked from the end so that removing one does not shift the indexes
                    ' still to be checked.
                    If vDtTpvArticulos.Rows(i).Item("Cantidad") = 0 Then
                        vDtTpvArticulos.Rows.RemoveAt(i)
                    End If
                Next

                'Si queda solo una linea
                If vDtTpvArticulos.Rows.Count = 1 Then
                    ' The line total becomes the selected price and the quantity drops to 1. For
                    ' example, Precio 2.50 with Cantidad 3 gives 7.50 with Cantidad 1.
                    vPrecioSeleccionadoTpv = vDtTpvArticulos(0).Precio * vDtTpvArticulos(0).Cantidad
                    vDtTpvArticulos(0).Cantidad = 1
                End If

                'Y si hay mas de una linea se borra la primera
                If vDtTpvArticulos.Rows.Count > 1 Then
                    ' This runs after the single-line case, so a table left with one row keeps it.
                    vDtTpvArticulos.Rows.RemoveAt(0)
                End If

                'Se recorre el grid para actualizar nuevamente la tabla vDtTpvArticulos
                'con los precios modificados
                Dim vLinea As Integer = 0
                ' The table needs at least as many rows as the grid. Otherwise the index fails,
                ' the message is shown and the form stays open, because vEstadoBoton is not set.
                For Each Fila As UltraGridRow In Grid.Rows
                    'Se copia fila por fila los valores del grid
                    vDtTpvArticulos.Rows(vLinea).BeginEdit()
                    vDtTpvArticulos.Rows(vLinea).Item("Codigo") = CType(Fila.Cells(0).Value, String)
                    vDtTpvArticulos.Rows(vLinea).Item("Descripcion") = CType(Fila.Cells(2).Value, String)
                    ' Precio1 gets cell 5 divided by cell 4. A zero in cell 4 throws a Decimal
                    ' divide-by-zero, which is caught below.
                    vDtTpvArticulos.Rows(vLinea).Item("Precio") = CType(Fila.Cells(3).Value, String)
                    'Se copia el importe en el precio original, ya que en el archivo
                    'siempre se almacena el precio original del producto
                    vDtTpvArticulos.Rows(vLinea).Item("Precio1") = CDec(Fila.Cells(5).Value) / CDec(Fila.Cells(4).Value)

                    'Se acaba la edición de la linea
                    vDtTpvArticulos.Rows(vLinea).EndEdit()
                    vLinea = vLinea + 1
                Next
            End If

            ' Must be set before Close so that FormClosing lets the form shut.
            vEstadoBoton = True
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub


    'BOTON DE RECUPERAR PRECIOS ORIGINALES, UNO POR UNO
    Private Sub BtnRecuperaPrecio_Click(sender As Object, e As EventArgs) Handles RecoverPrice5Button.Click, RecoverPrice4Button.Click, RecoverPrice3Button.Click, RecoverPrice2Button.Click, RecoverPrice1Button.Click
        ' Column 3 holds the unit price and column 4 the line total.
        Const vColDel_Grid As Integer = 3

        If CType(sender, Button).Name.Contains("Todos") = True Then
            RecuperarTodosLosPrecios()
        Else
            ' Leaves no selected price behind once a tariff is restored.
            vPrecioSeleccionadoTpv = 0

            'Se cambia el botón que se vaya a actualizar por su precio original
            cambiarValorBotonSegunPrecio(CInt(CType(sender, Button).Tag))

            'Se busca el precio original de la tabla en memoria.

            'Se recorre toda la grid
            For index As Int32 = 0 To Grid.Rows.Count - 1
                'Se busca la fila cuyo precio pulsado sea mayor de 0
                Dim precioTotalCelda As Decimal = CType(Grid.Rows(index).Cells(vColDel_Grid + 1).Value, Decimal)
                ' Only the first row with a positive total is restored; later rows keep their
                ' values.
                If precioTotalCelda > 0 Then
                    'En caso de encontrar la celda buscada, se consulta el precio original del producto
                    Dim dtrBuscado As DsInformesPuente.DtPreciosRow = _dtPreciosRespaldo.Where(
                        Function(x) x.Naturaleza = CInt(CType(sender, Button).Tag)).FirstOrDefault

                    'Se guarda el precio original en la grid
                    Grid.Rows(index).Cells(vColDel_Grid).Value = dtrBuscado.Precio
                    'Y se actualiza la cantidad total del producto dentro de la grid
                    Grid.Rows(index).Cells(vColDel_Grid + 1).Value = CalculoArticulosTpv.CalcularImporteLinea(CDec(Grid.Rows(index).Cells(2).Value),
                                                                                      CDec(Grid.Rows(index).Cells(1).Value),
                                                                                      CDec(Grid.Rows(index).Cells(3).Value)) _
                                                                     * CDec(Grid.Rows(index).Cells(4).Value)
                    'Cuando se encuentra la casilla del precio, se sale del for
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub RecuperarTodosLosPrecios()
        vPrecioSeleccionadoTpv = 0

        MostrarTodosLosBotones()

        'Se resetean los botones que contengan 'TOTAL' en su Tag el precio original de cada fila y se sobreescriven precios en grid ingredientes
        InicializarPrecio()
        ' Reset after InicializarPrecio so that every tariff button can be pressed again.
        _vpresionado = {False, False, False, False, False}

    End Sub

    Private Sub cambiarValorBotonSegunPrecio(valor As Integer)
        ' Values outside 1 to 5 change nothing.
        Select Case valor
            Case 1
                ' Only buttons marked "TOTAL" are made visible again. The press flag is always
                ' cleared.
                If Me.ChangePrice1Button.Tag = "TOTAL" Then
                    Me.ChangePrice1Button.Visible = True
                End If
                _vpresionado(0) = False
            Case 2
                If Me.ChangePrice2Button.Tag = "TOTAL" Then
                    Me.ChangePrice2Button.Visible = True
                End If
                _vpresionado(1) = False
            Case 3
                If Me.ChangePrice3Button.Tag = "TOTAL" Then
                    Me.ChangePrice3Button.Visible = True
                End If
                _vpresionado(2) = False
            Case 4
                If Me.ChangePrice4Button.Tag = "TOTAL" Then
                    Me.ChangePrice4Button.Visible = True
                End If
                _vpresionado(3) = False
            Case 5
                If Me.ChangePrice5Button.Tag = "TOTAL" Then
                    Me.ChangePrice5Button.Visible = True
                End If
                _vpresionado(4) = False
        End Select
    End Sub

#End Region
End Class
