' Shows kitchen order headers as pages in a grid of order controls, with an optional dish summary
' panel. The constructor scales the form against a 1024×768 base, reads the configuration and
' builds rows × columns order controls sized to fill the panel. The handler of the reader's
' DatosCargados event stores the order count and redraws the current page. Paging methods move
' mIndiceInicialVisible in steps of mComandasXPagina and hand the matching slice to
' MostrarListaComandas. Turning the summary on or off takes order controls out of
' ctrlComandasVisibles or puts them back, then recomputes the page size and page start. A timer
' reloads the data every 30 or 60 seconds.
Imports CapaDatosCocina
Imports CapaUtil

Public Class FormMonitorCocinaReader
  Private WithEvents MMonitorCocinaReader As ClsMonitorCocinaReader
  Private mIndiceInicialVisible As Integer
  ''' <summary>
  ''' The initial 6 is replaced in the constructor by the number of controls built, and again by
  ''' MostrarResumen whenever controls are hidden or restored.
  ''' </summary>
  Private mComandasXPagina As Integer = 6
  Private mTotalComandas As Integer = 0
  Private ReadOnly mComandasVisibles() As DsMonitorCocina.CabeceraComandaRow
  Private ReadOnly mTipoNumeracionesVisibles As Integer
 
  ''' <summary>
  ''' Controls that currently receive orders while paging; this list shrinks when the summary takes
  ''' their place. ctrlComandas keeps every control that was created.
  ''' </summary>
  Private ReadOnly ctrlComandasVisibles As New List(Of CtrlComandaCocina)
  Private ReadOnly ctrlComandas As New List(Of CtrlComandaCocina)
  Private mSizeComanda As Size


  ''' <summary>
  ''' Si @Paramétrico MostrarEmpleadoApertura=1 entonces se muestra el empleado que ha 
  ''' </summary>
  Private ReadOnly mMostrarEmpleadoApertura As Boolean
  Sub New(ByVal conex As CapaUtil.zClsAplicacion.ConexBdp)

    ' Llamada necesaria para el diseñador.
    InitializeComponent()

    Dim Screen As Screen = Screen.FromControl(Me)
    ' Scale factor against a 1024×768 layout: for example, a 1280×1024 screen gives 1.25
    ' horizontally and about 1.33 vertically.
    Dim SizeF As New SizeF(CSng(Screen.Bounds.Width / 1024), CSng(Screen.Bounds.Height / 768))
    Scale(SizeF)

    Dim C As New ClsConfiguracion
    C.Leer("1")

    C.LeerSublineas(False, True)
    MMonitorCocinaReader = New ClsMonitorCocinaReader(DsMonitorCocina, C.C, conex)

    Dim NumFilas As Integer = C.C.NumFilasEnPantalla
    Dim NumColumnas As Integer = C.C.NumColumnasEnPantalla
    mTipoNumeracionesVisibles = C.C.TipoNumeracionesVisibles

    Dim Margen As New Padding(2, 2, 2, 2)
    Dim SizeControlesFueraComandas As New Size(Margen.Horizontal * NumColumnas + FlowLayoutPanelComandas.Padding.Horizontal, Margen.Vertical * NumFilas + FlowLayoutPanelComandas.Padding.Vertical)
    ' Each cell gets an equal share of the space left after margins and panel padding. For
    ' example, a width of 1000, 4 columns, a horizontal margin of 4 and no padding give (1000 −
    ' 16) \ 4 = 246.
    mSizeComanda = New Size((TableLayoutPanelPpal.ClientSize.Width - SizeControlesFueraComandas.Width) \ NumColumnas,
                            (FlowLayoutPanelComandas.ClientSize.Height - SizeControlesFueraComandas.Height) \ NumFilas)

    CtrlResumenPlatos.Size = mSizeComanda
    CtrlResumenPlatos.Margin = Margen

    NombreConexionLabel.Text = conex.ConexSql.DescripcionConexion
    FlowLayoutPanelComandas.Controls.Clear()
    ' One control per grid cell, so 2 rows × 3 columns build 6 controls.
    For I As Integer = 1 To NumFilas * NumColumnas
      Dim CtrlComandaCocina As New CtrlComandaCocina
      With CtrlComandaCocina
        .Dock = DockStyle.None
        .IntermitenteOn = False
        .Location = New Point(2, 3)
        .Margin = Margen
        .Name = "CtrlComandaCocina" & I.ToString
        .Seleccionado = False
        .Size = mSizeComanda
        .TabIndex = 9
      End With

      CtrlComandaCocina.SetParámetrosDeVisualizacion(SizeF, C.C, True)
      CtrlComandaCocina.AsignarDatos(DsMonitorCocina)
      ctrlComandasVisibles.Add(CtrlComandaCocina)

    Next

    ctrlComandas.AddRange(ctrlComandasVisibles.ToArray)
    FlowLayoutPanelComandas.Controls.AddRange(ctrlComandasVisibles.ToArray)
    mComandasXPagina = ctrlComandasVisibles.Count
    CtrlResumenPlatos.Size = mSizeComanda
    CtrlResumenPlatos.Margin = Margen

    CtrlResumenPlatos.AsignarDatos(DsMonitorCocina, C.C.ComandaRedondeada)
    mMostrarEmpleadoApertura = C.C.MostrarEmpleadoApertura

    ' The timer stays off until OnShown, so no reload runs before the form is visible.
    AutoCargarTimer.Enabled = False
    AutoCargarTimer.Interval = 30000

  End Sub

  Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
    ' The timer stops before Finalizar so that no tick reloads data during shutdown.
    AutoCargarTimer.Enabled = False
    MMonitorCocinaReader.Finalizar()

    MyBase.OnFormClosing(e)
  End Sub
  Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    MMonitorCocinaReader.Cargar()

    If MMonitorCocinaReader.ResumenDePlatos Then
      ToolStripButtonResumenPlatos.ForeColor = Color.Red
      MMonitorCocinaReader.CargarResumenPlatos()
    End If
    ' When the summary is not expanded, it moves into the flow panel as one extra cell after the
    ' order controls, and the side column collapses to zero width.
    If Not MMonitorCocinaReader.ResumenDePlatosExpandido Then
      TableLayoutPanelPpal.Controls.Remove(CtrlResumenPlatos)
      CtrlResumenPlatos.Dock = DockStyle.None
      FlowLayoutPanelComandas.Controls.Add(CtrlResumenPlatos)
      TableLayoutPanelPpal.ColumnStyles(1).Width = 0

    Else
      CtrlResumenPlatos.Visible = True
      ' The summary is expanded but turned off, so one column of controls (NumFilas of them) is
      ' dropped here. MostrarResumen(False) below then adds the last NumFilas panel controls back,
      ' which leaves the list at its full size without duplicates.
      If Not MMonitorCocinaReader.ResumenDePlatos Then
        For i As Integer = ctrlComandasVisibles.Count - 1 To ctrlComandasVisibles.Count - MMonitorCocinaReader.NumFilas Step -1
          ctrlComandasVisibles(i).Visible = False
          ctrlComandasVisibles(i).LimpiarComanda()
          ctrlComandasVisibles.Remove(ctrlComandasVisibles(i))
        Next

      End If
    End If
    ' Applies the initial summary state, which also sets the page size and draws the first page.
    MostrarResumen(MMonitorCocinaReader.ResumenDePlatos)
    MyBase.OnLoad(e)
  End Sub
  Protected Overrides Sub OnShown(ByVal e As EventArgs)
    MyBase.OnShown(e)
    AutoCargarTimer.Enabled = True
    AutoCargarTimer.Start()
    AutoCargarToolStripButton.Text = "AutoCargar(30s)"
    AutoCargarToolStripButton.ForeColor = Color.Red

  End Sub

  Private Sub MMonitorCocina_DatosCargados(ByVal NumeroDeComandas As Integer) Handles MMonitorCocinaReader.DatosCargados
    mTotalComandas = NumeroDeComandas
    PaginaActual()
  End Sub

  Private Sub BotonSalir_Click(sender As Object, e As EventArgs) Handles BotonOpciones.Click
    ' Opening the options pauses auto reload. Choosing an interval or refreshing starts the timer
    ' again.
    AutoCargarTimer.Enabled = False
    ToggleOpciones()
  End Sub

  Private Sub ToggleOpciones()
    If Not ToolStripOpciones.Visible Then
      ToolStripOpciones.BringToFront()
      Dim LocationAux As New Point
      ' Places the options strip 5 pixels below the button and marks the button red while the
      ' strip is open.
      LocationAux.Y = BotonOpciones.Bottom + 5
      LocationAux.X = BotonOpciones.Left
      ToolStripOpciones.BringToFront()
      BotonOpciones.ForeColor = Color.Red
      ToolStripOpciones.Location = LocationAux
    Else
      BotonOpciones.ForeColor = Color.Black
    End If
    ToolStripOpciones.Visible = Not ToolStripOpciones.Visible
  End Sub

  Private Sub RefrescarTellaNoBotonSinFoco_Click(sender As Object, e As EventArgs) Handles RefrescarTellaNoBotonSinFoco.Click
    AutoCargarTimer.Start()
    MMonitorCocinaReader.Cargar()
  End Sub
  Private Sub PaginaUltima()
    ' Start of the last page. With 13 orders and 6 per page, (12 \ 6) × 6 = 12. With 0 orders, -1
    ' \ 6 truncates to 0, so the start stays at 0.
    mIndiceInicialVisible = ((mTotalComandas - 1) \ mComandasXPagina) * mComandasXPagina
    MostrarListaComandas(MMonitorCocinaReader.ListaComandasAMostrar(mIndiceInicialVisible, mComandasXPagina))
  End Sub
  Private Sub PaginaPrimera()
    mIndiceInicialVisible = 0
    MostrarListaComandas(MMonitorCocinaReader.ListaComandasAMostrar(mIndiceInicialVisible, mComandasXPagina))
  End Sub
  Private Sub PaginaMas()
    ' Does not move past the last page. With a start of 12 and 13 orders, 18 is not below 13, so
    ' nothing changes.
    If mIndiceInicialVisible + mComandasXPagina < mTotalComandas Then
      mIndiceInicialVisible += mComandasXPagina
      MostrarListaComandas(MMonitorCocinaReader.ListaComandasAMostrar(mIndiceInicialVisible, mComandasXPagina))
    End If

  End Sub
  Private Sub PaginaMenos()
    mIndiceInicialVisible -= mComandasXPagina
    ' Stepping back from the first page clamps the start to 0 and redraws that page.
    If mIndiceInicialVisible < 0 Then
      mIndiceInicialVisible = 0
    End If
    MostrarListaComandas(MMonitorCocinaReader.ListaComandasAMostrar(mIndiceInicialVisible, mComandasXPagina))

  End Sub
  Private Sub PaginaActual()
    Dim ParaMostrar As List(Of DsMonitorCocina.CabeceraComandaRow) = MMonitorCocinaReader.ListaComandasAMostrar(mIndiceInicialVisible, mComandasXPagina)
    ' After a reload, the current page can be empty because orders were removed; the view then
    ' steps back exactly one page.
    If ParaMostrar.Count > 0 Then
      MostrarListaComandas(ParaMostrar)
    Else
      PaginaMenos()
    End If

  End Sub
  Private Sub MostrarListaComandas(ByVal ComandasVisibles As List(Of DsMonitorCocina.CabeceraComandaRow))
    Dim I As Integer = 0
    ' Fills controls in order from the first one; any controls left over are cleared so that they
    ' show no stale orders.
    For Each ComandaVisible As DsMonitorCocina.CabeceraComandaRow In ComandasVisibles
      ctrlComandasVisibles(I).MostrarComanda(ComandasVisibles(I), False)
      I += 1
    Next
    While I < mComandasXPagina AndAlso I < ctrlComandasVisibles.Count
      ctrlComandasVisibles(I).LimpiarComanda()
      I += 1
    End While
    ' Shows "page / pages", then a new line with "(first - last) / total". For example, a start of
    ' 6, 6 per page and 13 orders show "2 / 3" and "(7 - 12) / 13". With no orders the text is "1
    ' / 1" and "(0 - 0) / 0".
    LabelContadorPaginas.Text = String.Format("{0} / {1}{2}({3} - {4}) / {5}",
                                              {mIndiceInicialVisible \ mComandasXPagina + 1, (mTotalComandas - 1) \ mComandasXPagina + 1, vbCrLf, Math.Min(mIndiceInicialVisible + 1, mTotalComandas), Math.Min(mComandasXPagina + mIndiceInicialVisible, mTotalComandas), mTotalComandas})


  End Sub
  Private Sub BotonPaginaSiguiente_Click(sender As Object, e As EventArgs) Handles BotonPaginaSiguiente.Click
    PaginaMas()
  End Sub

  Private Sub BotonPaginaAnterior_Click(sender As Object, e As EventArgs) Handles BotonPaginaAnterior.Click
    PaginaMenos()
  End Sub

  Private Sub BotonPaginaInicial_Click(sender As Object, e As EventArgs) Handles BotonPaginaInicial.Click
    PaginaPrimera()
  End Sub

  Private Sub BotonPaginaUltima_Click(sender As Object, e As EventArgs) Handles BotonPaginaUltima.Click
    PaginaUltima()
  End Sub


  Private Sub MostrarResumen(ByVal Activado As Boolean)
    Dim MComandasPorPagina As Integer
    ' In compact mode the summary fills the last grid cell, so one order control is hidden for it.
    ' In expanded mode the summary takes a side column as wide as one cell, and one column of
    ' controls (NumFilas) is hidden.
    MMonitorCocinaReader.ResumenDePlatos = Activado
    If Not MMonitorCocinaReader.ResumenDePlatosExpandido Then
      If MMonitorCocinaReader.ResumenDePlatos Then
        ctrlComandasVisibles(ctrlComandasVisibles.Count - 1).Visible = False
        ctrlComandasVisibles(ctrlComandasVisibles.Count - 1).LimpiarComanda()
        ctrlComandasVisibles.Remove(ctrlComandasVisibles(ctrlComandasVisibles.Count - 1))
        CtrlResumenPlatos.Visible = True

      Else
        ' This check keeps the same control from being added twice when the summary is already
        ' hidden.
        If CtrlResumenPlatos.Visible Then
          ' The summary control was appended last to the flow panel, so index Count − 2 is the
          ' last order control.
          ctrlComandasVisibles.Add(CType(FlowLayoutPanelComandas.Controls(FlowLayoutPanelComandas.Controls.Count - 2), CtrlComandaCocina))

          ctrlComandasVisibles(ctrlComandasVisibles.Count - 1).Visible = True
          CtrlResumenPlatos.Visible = False
        End If
      End If
    Else
      If MMonitorCocinaReader.ResumenDePlatos Then
        TableLayoutPanelPpal.ColumnStyles(1).Width = mSizeComanda.Width

        For i As Integer = ctrlComandasVisibles.Count - 1 To ctrlComandasVisibles.Count - MMonitorCocinaReader.NumFilas Step -1
          ctrlComandasVisibles(i).Visible = False
          ctrlComandasVisibles(i).LimpiarComanda()
          ctrlComandasVisibles.Remove(ctrlComandasVisibles(i))
        Next
      Else
        TableLayoutPanelPpal.ColumnStyles(1).Width = 0
        ' In expanded mode the summary is not in the flow panel, so the last NumFilas controls
        ' there are the order controls that were removed earlier.
        For i As Integer = FlowLayoutPanelComandas.Controls.Count - MMonitorCocinaReader.NumFilas To FlowLayoutPanelComandas.Controls.Count - 1
          Dim ComandaNoOculta As CtrlComandaCocina = CType(FlowLayoutPanelComandas.Controls(i), CtrlComandaCocina)
          ctrlComandasVisibles.Add(ComandaNoOculta)
          ComandaNoOculta.Visible = True
        Next

      End If
    End If
    MComandasPorPagina = mComandasXPagina
    mComandasXPagina = ctrlComandasVisibles.Count
    ' Keeps the same page number under the new page size. For example, a start of 12 at 6 per page
    ' is page 2; at 5 per page the start becomes 10. Math.Max avoids a division by zero.
    mIndiceInicialVisible = (mIndiceInicialVisible \ Math.Max(MComandasPorPagina, 1)) * mComandasXPagina

    PaginaActual()
  End Sub

  Private Sub ToolStripButtonResumenPlatos_Click(sender As Object, e As EventArgs) Handles ToolStripButtonResumenPlatos.Click
    ' The button's red colour holds the summary state; each click flips the colour and the state
    ' together.
    If ToolStripButtonResumenPlatos.ForeColor = Color.Red Then
      ToolStripButtonResumenPlatos.ForeColor = Color.Black
      MostrarResumen(False)
    Else
      ToolStripButtonResumenPlatos.ForeColor = Color.Red
      MostrarResumen(True)
    End If
  End Sub

  Private Sub ToolStripButtonSalir_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSalir.Click
    AutoCargarTimer.Enabled = False
    Me.Close()
  End Sub


  Private Sub AutoCargarDesactivadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoCargarDesactivadoToolStripMenuItem.Click
    AutoCargarToolStripButton.Text = "AutoCargar"
    AutoCargarToolStripButton.ForeColor = Color.Black
    AutoCargarTimer.Stop()
    AutoCargarTimer.Enabled = False
  End Sub

  Private Sub AutoCargarTimer_Tick(sender As Object, e As EventArgs) Handles AutoCargarTimer.Tick
    ' The timer is disabled during Cargar so a slow load cannot be re-entered by another tick.
    ' Re-enabling it starts a full new interval.
    AutoCargarTimer.Enabled = False
    MMonitorCocinaReader.Cargar()
    AutoCargarTimer.Enabled = True
    AutoCargarTimer.Start()
  End Sub

  Private Sub AutoCargar30SegundosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoCargar30SegundosToolStripMenuItem.Click
    AutoCargarToolStripButton.Text = "AutoCargar(30s)"
    AutoCargarToolStripButton.ForeColor = Color.Red

    ' Disabling the timer before the interval changes and enabling it again makes the countdown
    ' start over from the new value.
    AutoCargarTimer.Enabled = False
    AutoCargarTimer.Interval = 30000
    AutoCargarTimer.Enabled = True
    AutoCargarTimer.Start()
  End Sub

  Private Sub AutoCargar1MinutoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoCargar1MinutoToolStripMenuItem.Click

    AutoCargarToolStripButton.Text = "AutoCargar(60s)"
    AutoCargarToolStripButton.ForeColor = Color.Red

    AutoCargarTimer.Enabled = False
    AutoCargarTimer.Interval = 60000
    AutoCargarTimer.Enabled = True
    AutoCargarTimer.Start()

  End Sub

End Class
