Public Class CtrlResumenPlatos

#Region " Atributos "

    ''' <summary>
    ''' Conjunto de nodos expandidos en el GridResumen, indexado por la clave compuesta 
    ''' (CodNivel + "|" + Descripcion). Sobrevive a los reinicios de la lista del
    ''' BindingSource. Se usa como fuente de verdad para restaurar la expansión
    ''' en RestaurarExpansionActual.
    ''' </summary>
    Private ReadOnly mLineasExpandidas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' Indica si RestaurarExpansionActual está efectuando una restauración programática de
    ''' expansión. Se utiliza para NO actualizar ya mLineasExpandidas por culpa de
    ''' los eventos AfterRowExpanded/AfterRowCollapsed disparados automáticamente por
    ''' la propia API al establecer "Row.Expanded = True/False". 
    ''' </summary>
    Private mRestaurandoExpansion As Boolean

    ''' <summary>
    ''' Must match the key of the detail column created in InitializeComponent.
    ''' </summary>
    Private Const COLUMNA_DESCRIPCIONCOMANDA As String = "DescripcionComanda"

    Private mRedondeada As Boolean = False

#End Region

#Region " Eventos "

    ''' <summary>
    ''' Evento cuando se oculta el control
    ''' </summary>
    Public Event OcultarDetalleResumen()

    ''' <summary>
    ''' Evento cuando se pulsa el boton de ir a la comanda
    ''' </summary>
    Public Event IrAComandaSolicitado(terminal As Integer, numeroComanda As Integer)

#End Region

#Region " Propiedades "

    Public Property MostrarLineasVacias As Boolean
        Get
            Return VistaResumenTellaNoGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows
        End Get
        Set(value As Boolean)
            VistaResumenTellaNoGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = value
        End Set
    End Property

    Public Property ColorFondoComanda As System.Drawing.Color
        Get
            Return VistaResumenTellaNoGrid.DisplayLayout.Appearance.BackColor
        End Get
        Set(value As System.Drawing.Color)
            VistaResumenTellaNoGrid.DisplayLayout.Appearance.BackColor = value
            ' Row appearance is set as well, because rows would otherwise keep their own
            ' background over the layout one.
            VistaResumenTellaNoGrid.DisplayLayout.Override.RowAppearance.BackColor = value
        End Set
    End Property

#End Region

#Region " Rutinas "

    Public Sub AsignarDatos(Datos As DsMonitorCocina, VisualizarRedondeada As Boolean)

        ' Rebind first so the BindingSource never points at the disposed DataSet. The reset this
        ' raises triggers the expansion restore.
        VistaResumenBindingSource.DataSource = Datos
        DsMonitorCocina.Dispose()
        DsMonitorCocina = Datos

        mRedondeada = VisualizarRedondeada

        VistaResumenTellaNoGrid.DisplayLayout.Bands(1).Columns("SumUnidades").Width = 60
        ' Fills the rest of the control width. Example: Width 334 gives 334 - 18 - 60 - 40 = 216.
        VistaResumenTellaNoGrid.DisplayLayout.Bands(1).Columns(COLUMNA_DESCRIPCIONCOMANDA).Width = Width - 18 - 60 - 40
        VistaResumenTellaNoGrid.DisplayLayout.Bands(1).Columns("IrAComanda").Width = 40

    End Sub

#End Region

#Region " Eventos "

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)

        MyBase.OnVisibleChanged(e)

        If mRedondeada Then
            Dim Redondeo = 8
            ' Rebuilt from the current Size each time visibility changes, and only in rounded
            ' mode.
            Region = CapaUtil.zClsGraf.RegionRectanguloRedondeado(New Rectangle(Point.Empty, Size), Redondeo, Redondeo, Redondeo, Redondeo)
        End If

        If Not Visible Then
            RaiseEvent OcultarDetalleResumen()
        End If


    End Sub

    Private Sub VistaResumenTellaNoGrid_AfterSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles VistaResumenTellaNoGrid.AfterSelectChange

        Try

            If VistaResumenTellaNoGrid.Selected.Rows.Count <> 1 Then
                Return
            End If

            Dim LineaPulsada = VistaResumenTellaNoGrid.Selected.Rows(0)

            ' Group rows (by NivelCadena) are never toggled here; their expansion is disabled in
            ' the layout.
            If TypeOf LineaPulsada Is Infragistics.Win.UltraWinGrid.UltraGridGroupByRow Then
                Return
            End If

            ' Only dishes with at least one detail row toggle, so rows with no orders never enter
            ' mLineasExpandidas.
            If LineaPulsada.ChildBands.Count > 0 AndAlso LineaPulsada.ChildBands(0).Rows.Count > 0 Then

                ' Toggling Expanded also raises AfterRowExpanded or AfterRowCollapsed, which
                ' updates mLineasExpandidas too. The HashSet makes the repeated Add or Remove
                ' harmless.
                LineaPulsada.Expanded = Not LineaPulsada.Expanded

                ' Sincronizamos la "fuente de verdad" para que el nodo sobreviva a los
                ' reinicios de la lista del BindingSource.

                Dim Clave = ObtenerClaveExpansion(LineaPulsada)
                If Not String.IsNullOrEmpty(Clave) Then
                    If LineaPulsada.Expanded Then
                        mLineasExpandidas.Add(Clave)
                    Else
                        mLineasExpandidas.Remove(Clave)
                    End If
                End If

            End If

        Finally
            ' Clearing the selection lets a second click on the same row raise AfterSelectChange
            ' again and toggle it back. The nested AfterSelectChange this raises sees zero
            ' selected rows and leaves at the count check.
            VistaResumenTellaNoGrid.Selected.Rows.Clear()
            VistaResumenTellaNoGrid.ActiveRow = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Compone la descripción de la comanda en las filas de detalle
    ''' </summary>
    Private Sub VistaResumenTellaNoGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles VistaResumenTellaNoGrid.InitializeRow

        If e.Row.Band.Index <> 1 Then
            Return
        End If

        ' Example: BarraTaburete with Referencia 3 and Num_Comanda 57 gives "Taburete 3 (57)", and
        ' with Referencia 0 gives "Barra (57)". SalonMesa with Referencia 4 gives "<Salon> · Mesa
        ' 4 (57)".
        Dim Tipo As Integer = e.Row.Cells("Tipo_Comanda").Value
        Dim Referencia As Decimal = e.Row.Cells("NumeroReferencia").Value
        Dim Salon As String = Convert.ToString(e.Row.Cells("NombreSalon").Value)
        Dim NumComanda As String = Convert.ToString(e.Row.Cells("Num_Comanda").Value)

        Select Case Tipo
            Case BrabeRo.MonitorCocina.TipoComanda.BarraTaburete
                e.Row.Cells(COLUMNA_DESCRIPCIONCOMANDA).Value = String.Concat(If(Referencia > 0, String.Format("Taburete {0}", Referencia), "Barra"), String.Format(" ({0})", NumComanda))
            Case BrabeRo.MonitorCocina.TipoComanda.SalonMesa
                e.Row.Cells(COLUMNA_DESCRIPCIONCOMANDA).Value = String.Concat(If(Referencia > 0, String.Format("{0} · Mesa {1}", Salon, Referencia), Salon), String.Format(" ({0})", NumComanda))
            Case BrabeRo.MonitorCocina.TipoComanda.ServicioDomicilio
                e.Row.Cells(COLUMNA_DESCRIPCIONCOMANDA).Value = String.Concat(If(Referencia > 0, String.Format("Comanda SDO {0}", Referencia), "Servicio a domicilio"), String.Format(" ({0})", NumComanda))
            Case Else
                e.Row.Cells(COLUMNA_DESCRIPCIONCOMANDA).Value = String.Empty
        End Select

        ' Blank text so the button shows only its image.
        e.Row.Cells("IrAComanda").Value = ""

    End Sub

    Private Sub VistaResumenTellaNoGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles VistaResumenTellaNoGrid.ClickCellButton

        Try
            ' Only the detail band's IrAComanda button opens an order.
            If e.Cell.Row.Band.Index <> 1 Then
                Return
            End If

            If e.Cell.Column.Key <> "IrAComanda" Then
                Return
            End If

            Dim terminal = Convert.ToInt32(e.Cell.Row.Cells("Terminal").Value)
            Dim numeroComanda = Convert.ToInt32(e.Cell.Row.Cells("Num_Comanda").Value)

            RaiseEvent IrAComandaSolicitado(terminal, numeroComanda)
        Finally
            VistaResumenTellaNoGrid.Selected.Rows.Clear()
            VistaResumenTellaNoGrid.ActiveRow = Nothing
        End Try

    End Sub

#End Region

#Region " Gestión de nodos expandidos "

    ''' <summary>
    ''' Devuelve la clave compuesta (CodNivel + "|" + Descripcion) que identifica
    ''' de forma inequívoca a una fila de la banda principal del grid (las filas de
    ''' detalle y de agrupación no son persistibles como expandidas).
    ''' Devuelve Nothing si la fila no es candidata a expansión persistente.
    ''' </summary>
    Private Shared Function ObtenerClaveExpansion(row As Infragistics.Win.UltraWinGrid.UltraGridRow) As String
        If row Is Nothing OrElse TypeOf row Is Infragistics.Win.UltraWinGrid.UltraGridGroupByRow Then
            Return Nothing
        End If
        If row.Band.Index <> 0 Then
            Return Nothing
        End If
        Dim rowView = TryCast(row.ListObject, System.Data.DataRowView)
        If rowView Is Nothing Then
            Return Nothing
        End If
        Dim codNivel = Convert.ToString(rowView.Row("CodNivel"))
        Dim descripcion = Convert.ToString(rowView.Row("Descripcion")).Trim()
        ' Example: CodNivel 2 and Descripcion "Ensalada " give "2|Ensalada". Trimming and the
        ' case-insensitive set make "2|ENSALADA" the same key.
        Return codNivel & "|" & descripcion
    End Function

    ''' <summary>
    ''' Captura de la expansión manual del usuario. Se omite mientras
    ''' RestaurarExpansionActual está forzando una reexpansión programática (ver mRestaurandoExpansion).
    ''' </summary>
    Private Sub VistaResumenTellaNoGrid_AfterRowExpanded(sender As Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles VistaResumenTellaNoGrid.AfterRowExpanded
        If mRestaurandoExpansion Then
            Return
        End If
        Dim clave = ObtenerClaveExpansion(e.Row)
        If Not String.IsNullOrEmpty(clave) Then
            mLineasExpandidas.Add(clave)
        End If
    End Sub

    Private Sub VistaResumenTellaNoGrid_AfterRowCollapsed(sender As Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles VistaResumenTellaNoGrid.AfterRowCollapsed
        If mRestaurandoExpansion Then
            Return
        End If
        Dim clave = ObtenerClaveExpansion(e.Row)
        If Not String.IsNullOrEmpty(clave) Then
            mLineasExpandidas.Remove(clave)
        End If
    End Sub

    ''' <summary>
    ''' Detecta un reinicio completo de la lista del BindingSource (típico al asignar
    ''' un nuevo DataSet) y programa la restauración diferida de la expansión
    ''' mediante BeginInvoke, para que se ejecute en el bucle del UI una vez
    ''' terminado el proceso actual.
    ''' </summary>
    Private Sub VistaResumenBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles VistaResumenBindingSource.ListChanged
        ' Only a full reset rebuilds the rows; item-level changes keep the existing expansion.
        If Not e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
            Return
        End If
        RestaurarExpansionDiferida()
    End Sub

    Private Sub RestaurarExpansionDiferida()
        If IsDisposed OrElse Not IsHandleCreated Then
            Return
        End If
        ' Deferred so the grid has rebuilt its rows from the new list before expansion is
        ' reapplied. BeginInvoke needs a handle, hence the check above.
        BeginInvoke(New MethodInvoker(AddressOf RestaurarExpansionActual))
    End Sub

    Private Sub RestaurarExpansionActual()
        ' The control can be disposed between posting and running.
        If IsDisposed Then
            Return
        End If
        ' Set before any Expanded change so the events it raises don't edit mLineasExpandidas. The
        ' Finally clears it even on failure, so later user expansions are still tracked.
        mRestaurandoExpansion = True
        VistaResumenTellaNoGrid.BeginUpdate()
        Try
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In VistaResumenTellaNoGrid.Rows
                RestaurarExpansionRecursiva(row)
            Next
        Finally
            VistaResumenTellaNoGrid.EndUpdate()
            mRestaurandoExpansion = False
        End Try
    End Sub

    ''' <summary>
    ''' Recorre las filas de agrupación del grid y expande las filas de la banda
    ''' principal cuyas claves se encuentran en la colección mLineasExpandidas.
    ''' La activación de los eventos AfterRowExpanded implícitos se
    ''' neutraliza gracias a la bandera mRestaurandoExpansion.
    ''' </summary>
    Private Sub RestaurarExpansionRecursiva(row As Infragistics.Win.UltraWinGrid.UltraGridRow)
        ' Top-level rows can be group rows, so recurse until reaching band 0 data rows.
        Dim groupByRow = TryCast(row, Infragistics.Win.UltraWinGrid.UltraGridGroupByRow)
        If groupByRow IsNot Nothing Then
            For Each subRow As Infragistics.Win.UltraWinGrid.UltraGridRow In groupByRow.Rows
                RestaurarExpansionRecursiva(subRow)
            Next
            Return
        End If

        If row.Band.Index <> 0 Then
            Return
        End If

        Dim clave = ObtenerClaveExpansion(row)
        If Not String.IsNullOrEmpty(clave) Then
            ' Assigning false as well collapses rows whose key is absent, so only keys in the set
            ' end up expanded after a reset.
            row.Expanded = mLineasExpandidas.Contains(clave)
        End If
    End Sub

#End Region

End Class
