' Shows a floating rounded panel of per-row actions (close, delete, edit, add units, remove units)
' beside the one selected row of an UltraGrid. After establecerGrid supplies the grid and an
' IModificadorLinea, selecting a single non-group row makes the selection handler ask the modifier
' which buttons apply, place the panel next to the grid and show it. Each button click hands the
' stored DataRow back to the modifier. Hiding the panel clears the stored row and the grid
' selection. A lock object guards the selected-row fields, which the selection handler, the
' visibility handler and the button clicks all share.
Imports System.ComponentModel
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Public Class OpcionesLineaGridVending
  Inherits UserControl

  Public Property TextoCerrar() As String
    Get
      Return BotonImagenYSubtituloCerrar.Text
    End Get
    Set(ByVal value As String)
      BotonImagenYSubtituloCerrar.Text = value
    End Set
  End Property

  Public Property TextoBorrar() As String
    Get
      Return BotonImagenYSubtituloBorrar.Text
    End Get
    Set(ByVal value As String)
      BotonImagenYSubtituloBorrar.Text = value
    End Set
  End Property

  Public Property TextoModificar() As String
    Get
      Return BotonImagenYSubtituloEditar.Text
    End Get
    Set(ByVal value As String)
      BotonImagenYSubtituloEditar.Text = value
    End Set
  End Property

  Public Property TextoAyadir() As String
    Get
      Return BotonImagenYSubtituloMas.Text
    End Get
    Set(ByVal value As String)
      BotonImagenYSubtituloMas.Text = value
    End Set
  End Property

  Public Property TextoQuitar() As String
    Get
      Return BotonImagenYSubtituloMenos.Text
    End Get
    Set(ByVal value As String)
      BotonImagenYSubtituloMenos.Text = value
    End Set
  End Property

  ''' <summary>
  ''' Grid events reach this control only after establecerGrid assigns this field.
  ''' </summary>
  Private WithEvents mGrid As UltraGrid
  Private mRowGridSeleccionada As UltraGridRow
  Private mRadioEsquinas As Integer
  ''' <summary>
  ''' DataRow behind the selected grid row; Nothing means there is no row to act on, and every
  ''' button handler then returns at once.
  ''' </summary>
  Private mDrSeleccionada As DataRow
  Private mModificadorLinea As IModificadorLinea
  Private mObjetosSync As Object

  Public Sub New()

    ' Llamada necesaria para el diseñador.
    InitializeComponent()

    'Pongo los estilos del double buffer para que no parpadee y el soporte de transparencia
    Me.SetStyle(System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
    Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, True)
    Me.SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor, True)

    Me.BackColor = Color.Transparent

    ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    mObjetosSync = New Object
  End Sub

  ''' <summary>
  ''' Must be called before the panel can react to the grid; the edit button stays hidden until
  ''' ConfigurarVisibilidad on a selection turns it on.
  ''' </summary>
  Public Sub establecerGrid(grid As UltraGrid, ByVal modificadorLinea As IModificadorLinea)
    mGrid = grid
    mModificadorLinea = modificadorLinea
    BotonImagenYSubtituloEditar.Visible = False

  End Sub

  ''' <summary>
  ''' The selection handler sets ActiveRow to Nothing before showing the panel, so only a later
  ''' activation of a row hides it here.
  ''' </summary>
  Private Sub mGrid_AfterRowActivate(sender As Object, e As EventArgs) Handles mGrid.AfterRowActivate
    'El motivo de ocultarse al hacer la segunda selección puede ser:
    '- Pinchar el mismo control 2 veces
    '- Pinchar en otro control
    If Not mGrid.ActiveRow Is Nothing Then Me.Hide()
  End Sub
  Private Sub mGrid_AfterSelectChange(sender As Object, e As AfterSelectChangeEventArgs) Handles mGrid.AfterSelectChange
    'No me interesa el multiselect ni las filas de grupo
    If mGrid.Selected.Rows.Count <> 1 Then
      'El motivo de ocultarse al NO Seleccionarse una fila es:
      '- Se borra un registro del grid.
      Me.Hide()
    Else
      SyncLock mObjetosSync

        Try

          ' Group-by rows leave the panel and the stored row unchanged.
          If mGrid.Selected.Rows(0).IsGroupByRow Then Exit Sub
          mRowGridSeleccionada = mGrid.Selected.Rows(0)
          ' Expects the row's list object to be a DataRowView; any other type throws, and the
          ' catch clears the selection state.
          mDrSeleccionada = CType(mRowGridSeleccionada.ListObject, DataRowView).Row

          ' The row's UI element in the current scroll regions supplies its on-screen rectangle;
          ' if the row is not displayed, the later use of ui fails into the catch.
          Dim ui As RowUIElement = mRowGridSeleccionada.GetUIElement(mGrid.ActiveRowScrollRegion, mGrid.ActiveColScrollRegion)

          Dim botonesVisibles As List(Of IModificadorLinea.enumBotonesOpciones) = mModificadorLinea.ConfigurarVisibilidad(mDrSeleccionada)
          ' If the modifier allows no actions, the row is deselected and the panel is not offered.
          If botonesVisibles.Count = 0 Then
            mDrSeleccionada = Nothing
            mRowGridSeleccionada = Nothing
            mGrid.Selected.Rows.Clear()
            Me.Hide()
            Exit Sub
          End If

          BotonImagenYSubtituloEditar.Visible = botonesVisibles.Contains(IModificadorLinea.enumBotonesOpciones.Edicion)
          BotonImagenYSubtituloBorrar.Visible = botonesVisibles.Contains(IModificadorLinea.enumBotonesOpciones.Anular)
          BotonImagenYSubtituloMas.Visible = botonesVisibles.Contains(IModificadorLinea.enumBotonesOpciones.UnidadesIncrementar)
          BotonImagenYSubtituloMenos.Visible = botonesVisibles.Contains(IModificadorLinea.enumBotonesOpciones.UnidadesDecrementar)

          Dim rect As Rectangle = mGrid.RectangleToScreen(ui.RectInsideBorders)
          ' Stretching the rectangle to the grid's full width puts the panel beside the grid
          ' rather than over the row's cells.
          rect.Width = mGrid.Width
          mGrid.ActiveRow = Nothing
          Me.Location = CalcularLocationEnPantalla(rect.Location, rect.Size)
          Me.BringToFront()
          Me.Show()
          Me.Invalidate()
        Catch ex As Exception
          mDrSeleccionada = Nothing
          mRowGridSeleccionada = Nothing
          mGrid.Selected.Rows.Clear()

        End Try


      End SyncLock
    End If
  End Sub


  Private Sub mGrid_BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs) Handles mGrid.BeforeRowsDeleted
    ' Suppresses the grid's own confirmation prompt when rows are deleted.
    e.DisplayPromptMsg = False
  End Sub

  Protected Overrides ReadOnly Property CreateParams() As CreateParams
    Get
      Dim cp = MyBase.CreateParams
      cp.ExStyle = (cp.ExStyle Or 32)
      Return cp
    End Get
  End Property

  ''' <summary>
  ''' Nothing happens, not even the base call, until a grid is set. Clearing the selection on hide
  ''' lets the same row be selected again and raise AfterSelectChange.
  ''' </summary>
  Protected Overrides Sub OnVisibleChanged(e As EventArgs)
    If mGrid IsNot Nothing Then
      SyncLock mObjetosSync
        If Not Me.Visible Then
          mRowGridSeleccionada = Nothing
          mDrSeleccionada = Nothing
          mGrid.ActiveRow = Nothing
          mGrid.Selected.Rows.Clear()

        Else
          Me.BringToFront()
          Me.Invalidate(True)

        End If
        MyBase.OnVisibleChanged(e)
      End SyncLock
    End If
  End Sub

  ''' <summary>
  ''' Works in parent-form client coordinates and needs ParentForm set. Example with form width
  ''' 1000, row X 100, row width 500, panel width 300: 1000 - 601 = 399 &gt; 300, so X = 601. With a
  ''' panel width of 450 the test fails and X = 100 - 450 - 1 = -351.
  ''' </summary>
  Protected Function CalcularLocationEnPantalla(ByVal puntoSender As Point, sz As Size) As Point

    Dim puntoResultante As New Point

    puntoSender = Me.ParentForm.PointToClient(puntoSender)



    If Me.ParentForm.Width - (puntoSender.X + sz.Width + 1) > Me.Width Then
      'Salgo por la derecha
      puntoResultante.X = puntoSender.X + sz.Width + 1
    Else
      'Salgo por la izquierda
      puntoResultante.X = puntoSender.X - Me.Width - 1
    End If

    ' Bottom edge of the grid, in form coordinates, is the lower limit used for vertical
    ' placement.
    Dim y41 As Integer = Me.ParentForm.PointToClient(mGrid.PointToScreen(New Point(0, mGrid.Height))).Y
    Dim yfinpdf As Integer = y41

    ' Example with grid bottom 600, panel height 150 and row height 20: a row at Y 400 has 200 >
    ' 150 of room, so Y = 400. A row at Y 500 has only 100; since 520 > 150, Y = 500 + 20 - 150 =
    ' 370, aligning the panel's bottom with the row's bottom.
    If yfinpdf - puntoSender.Y > Me.Height Then
      'lo puedo poner por debajo
      puntoResultante.Y = puntoSender.Y
    Else
      'No puedo poner por debajo, asi que priorizo que se me vea entero el panel 
      If puntoSender.Y + sz.Height > Me.Height Then
        'Se salen las propiedades, lo pongo pegando abajo todo
        puntoResultante.Y = puntoSender.Y + sz.Height - Me.Height
      Else
        'Se ve entero asomando por arriba, pero por abajo toco el alto del pdf, con tal de que me quepa entero no me importa, así quito el diferencial
        puntoResultante.Y = yfinpdf - Me.Height
      End If
    End If


    Return puntoResultante

  End Function


  ''' <summary>
  ''' The attribute only affects the designer; the backing field starts at 0 until the property is
  ''' set.
  ''' </summary>
  <DefaultValue(30)>
  Public Property RadioEsquinas() As Integer
    Get
      Return mRadioEsquinas
    End Get
    Set(ByVal value As Integer)
      mRadioEsquinas = value
      If Me.DesignMode Then Me.Refresh()
    End Set
  End Property

  ''' <summary>
  ''' Background painting is skipped so that the area outside the rounded path stays unpainted.
  ''' </summary>
  Protected Overrides Sub OnPaintBackground(e As System.Windows.Forms.PaintEventArgs)
    ' Quito el pintado de background por defecto
  End Sub

  Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
    e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

    Dim rct As Rectangle = Me.ClientRectangle
    ' Shrinking by 2 keeps the centred 4-pixel border, which extends 2 pixels each side of the
    ' path, inside the client area.
    rct.Inflate(-2, -2)
    Dim p As System.Drawing.Drawing2D.GraphicsPath = CapaUtil.UtilGraficos.damePath(rct, mRadioEsquinas)


    ' The interior is filled white only when BackColor is Transparent; with any other BackColor
    ' nothing fills it, because background painting is disabled.
    If Me.BackColor = Color.Transparent Then
      e.Graphics.FillPath(Brushes.White, p)
    End If

    Dim pen As Pen = New Pen(Brushes.LightGray, 4)
    pen.Alignment = Drawing2D.PenAlignment.Center
    e.Graphics.DrawPath(pen, p)
    pen.Dispose()
    p.Dispose()

  End Sub

  Protected Overrides Sub OnResize(e As EventArgs)
    MyBase.OnResize(e)
    ' The rounded path depends on the client size, so a resize needs a full repaint.
    Me.Invalidate()
  End Sub


  Private Sub BotonImagenYSubtituloCerrar_Click(sender As Object, e As EventArgs) Handles BotonImagenYSubtituloCerrar.Click
    Me.Hide()
  End Sub

  ''' <summary>
  ''' Add and remove leave the panel open, so repeated clicks keep adjusting the same row.
  ''' </summary>
  Private Sub BotonImagenYSubtituloMas_Click(sender As Object, e As EventArgs) Handles BotonImagenYSubtituloMas.Click
    SyncLock mObjetosSync
      If mDrSeleccionada Is Nothing Then Exit Sub

      mModificadorLinea.IncrementarUnidades(mDrSeleccionada)

    End SyncLock
  End Sub

  Private Sub BotonImagenYSubtituloMenos_Click(sender As Object, e As EventArgs) Handles BotonImagenYSubtituloMenos.Click
    SyncLock mObjetosSync
      If mDrSeleccionada Is Nothing Then Exit Sub

      mModificadorLinea.DecrementarUnidades(mDrSeleccionada)

    End SyncLock
  End Sub

  ''' <summary>
  ''' Deleting hides the panel, and that clears the stored row and the grid selection through
  ''' OnVisibleChanged.
  ''' </summary>
  Private Sub BotonVendingBorrar_Click(sender As Object, e As EventArgs) Handles BotonImagenYSubtituloBorrar.Click
    SyncLock mObjetosSync
      If mDrSeleccionada Is Nothing Then Exit Sub

      mModificadorLinea.BorrarLinea(mDrSeleccionada)
      Me.Hide()
    End SyncLock
  End Sub

  Private Sub BotonImagenYSubtituloEditar_Click(sender As Object, e As EventArgs) Handles BotonImagenYSubtituloEditar.Click
    SyncLock mObjetosSync
      If mDrSeleccionada Is Nothing Then Exit Sub

      mModificadorLinea.EditarDesglose(mDrSeleccionada)
      Me.Hide()
    End SyncLock

  End Sub
End Class
