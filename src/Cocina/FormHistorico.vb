' Shows one day's kitchen order history in a three-level grid: orders, their lines, and each
' line's sublines. MostrarHistorico stores the date, loads the data and opens the form modally.
' The date button reloads the grid when a different day is confirmed. CargarHistorico fills three
' tables of DsHistorico using one date criterion, and joins the line and subline tables to the
' order table so that only children of that day's orders are loaded. InitializeRow fills text
' columns for display in each band, and Load sets masks and widths by indexing bands 0, 1 and 2.
Imports CapaUtil.ModTiposTpv
Imports CapaUtil
Imports CapaUtil.zRutinasString
Imports CapaUtil.zInfragistics

Public Class FormHistorico


  ''' <summary>
  ''' The day currently shown. It starts as today, and MostrarHistorico, CargarHistorico and
  ''' BtnFecha_Click all read or replace it.
  ''' </summary>
  Private Fecha As Date = Date.Today

  ''' <summary>
  ''' The date is stored before loading so the title and all three queries use it. ShowDialog then
  ''' blocks until the form closes.
  ''' </summary>
  Public Sub MostrarHistorico(ByVal Fecha As DateTime)

    Me.Fecha = Fecha
    CargarHistorico()
    Me.ShowDialog()

  End Sub

  Private Sub CargarHistorico()


    Me.Text = $"HISTORIAL DE COMANDAS DEL DÍA {Fecha.ToShortDateString}"

    Dim Campos As String = "*"
    ' The criterion tests a HistoricoComandas column, so the two child queries below must join to
    ' that table for the same filter to apply.
    Dim CriterioLocal As String = CapaUtil.zSQL.FechaIgual("FechaYHoraPrimeraLinea", Fecha)

    Dim da As New CapaUtil.zTableAdapter
    da.Fill(DsHistorico.HistoricoComandas, Campos, "HistoricoComandas", CriterioLocal, "", False, True, "")
    da.Dispose()

    ' NumComandaHistorico is qualified because both joined tables have that column. The other
    ' columns are left unqualified.
    Campos = "HistoricoLineas.NumComandaHistorico, Linea, Nivel, Unidades, Descripcion, Pasado, Anulado, MinutosDesdeAltaHastaPasado"
    Dim From As String = "HistoricoComandas INNER JOIN HistoricoLineas ON HistoricoComandas.NumComandaHistorico = HistoricoLineas.NumComandaHistorico"

    Dim da2 As New CapaUtil.zTableAdapter
    da2.Fill(DsHistorico.HistoricoLineas, Campos, From, CriterioLocal, "", False, True, "")
    da2.Dispose()

    Campos = "HistoricoSubLineas.NumComandaHistorico, Linea, Sublinea, Unidades, Descripcion, TipoSubLinea"
    From = "HistoricoComandas INNER JOIN HistoricoSubLineas ON HistoricoComandas.NumComandaHistorico = HistoricoSubLineas.NumComandaHistorico"

    Dim da3 As New CapaUtil.zTableAdapter
    da3.Fill(DsHistorico.HistoricoSubLineas, Campos, From, CriterioLocal, "", False, True, "")
    da3.Dispose()

    ' Expanding after every reload keeps lines and sublines visible once the tables are refilled.
    ' Load does the same on first display.
    GridHistorico.Rows.ExpandAll(True)

  End Sub

  Private Sub BtnInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInicio.Click
    ' The navigation buttons scroll the first row scroll region directly rather than moving an
    ' active row, which the grid handlers keep cleared.
    GridHistorico.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.First)
  End Sub

  Private Sub BtnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUp.Click
    GridHistorico.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LineUp)
  End Sub

  Private Sub BtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDown.Click
    GridHistorico.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.LineDown)
  End Sub

  Private Sub BtnFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFin.Click
    GridHistorico.DisplayLayout.RowScrollRegions(0).Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.Last)
  End Sub

  Private Sub BtnFecha_Click(sender As Object, e As EventArgs) Handles BtnFecha.Click
    ' A copy is passed to the calendar so that cancelling leaves Fecha untouched. A reload happens
    ' only when a different value is confirmed, and DateTime.Compare also compares the time part.
    Dim FechaAux As DateTime = Fecha
    Dim Cancela As Boolean
    Using form As New CapaUtil.FormCalendario
      form.Seleccionar(Cancela, FechaAux, zSQL.FechaMinima, zSQL.FechaMaxima, "")
    End Using
    If Cancela = False Then
      If DateTime.Compare(FechaAux, Fecha) <> 0 Then
        Fecha = FechaAux
        CargarHistorico()
      End If
    End If
  End Sub

  Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
    ' Close ends ShowDialog (a modal form is not disposed by it).
    Me.Close()
  End Sub

  Private Sub FormHistorico_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    ' Alt+F4 is marked handled here, and Escape goes through the same path as the exit button.
    If e.KeyCode = Keys.F4 And e.Alt Then
      e.Handled = True
    ElseIf e.KeyCode = Keys.Escape Then
      Me.BtnSalir_Click(sender, e)
    End If
  End Sub

#Region "Constructor"

  Public Sub New()


    InitializeComponent()

  End Sub

#End Region

  Private Sub FormHistorico_Load(sender As Object, e As EventArgs) Handles Me.Load

    GridHistorico.Rows.ExpandAll(True)
    Dim Band As Infragistics.Win.UltraWinGrid.UltraGridBand = GridHistorico.DisplayLayout.Bands(0)
    Dim BandLineas As Infragistics.Win.UltraWinGrid.UltraGridBand = GridHistorico.DisplayLayout.Bands(1)
    Dim BandSubLineas As Infragistics.Win.UltraWinGrid.UltraGridBand = GridHistorico.DisplayLayout.Bands(2)

    ' Only the time is shown, since every order loaded belongs to the selected day.
    Band.Columns("FechaYHoraPrimeraLinea").MaskInput = "{LOC}hh:mm"
    Band.Columns("FechaYHoraSalida").MaskInput = "{LOC}hh:mm"

    Band.Columns("Terminal").Width = 50
    Band.Columns("Num_Comanda").Width = 50
    Band.Columns("Comensales").Width = 40
    Band.Columns("ComandaAlfa").Width = 300
    Band.Columns("FechaYHoraPrimeraLinea").Width = 70
    Band.Columns("FechaYHoraSalida").Width = 70

    BandLineas.Columns("Unidades").MaskInput = "{LOC}{double:-10.0}"
    BandLineas.Columns("Unidades").Width = 75
    BandLineas.Columns("Descripcion").Width = 335
    BandLineas.Columns("PasadoAlfa").Width = 50
    BandLineas.Columns("AnuladoAlfa").Width = 50
    BandLineas.Columns("TiempoAlfa").Width = 70

    BandSubLineas.Columns("Unidades").MaskInput = "{LOC}{double:-10.0}"
    ' The subline band is indented by a fixed amount relative to the line band.
    BandSubLineas.Indentation = 74
    BandSubLineas.Columns("UdsAlfa").Width = 60
    BandSubLineas.Columns("Descripcion").Width = 466

  End Sub

  Private Sub GridHistorico_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles GridHistorico.InitializeRow

    ' Band 0 holds orders, band 1 lines and band 2 sublines. Each write to a text column is
    ' guarded by Columns.Exists, so it is skipped when the column is absent from the layout.
    Select Case e.Row.Band.Index

      Case 0
        Dim ComandaAlfa As String
        Select Case CType(e.Row.Cells("Tipo_Comanda").Value, TiposComanda)
          Case TiposComanda.Barra
            ' For example, a bar order with NumeroReferencia 3 shows "BARRA - TABURETE 3", while 0
            ' or less shows "BARRA".
            If CInt(e.Row.Cells("NumeroReferencia").Value) > 0 Then
              ComandaAlfa = $"BARRA - TABURETE {(e.Row.Cells("NumeroReferencia").Value).ToString()}"
            Else
              ComandaAlfa = "BARRA"
            End If
          Case TiposComanda.Mesa
            ComandaAlfa = $"MESA {((e.Row.Cells("NumeroReferencia").Value).ToString())} {((e.Row.Cells("NombreSalon").Value).ToString())}"
          Case TiposComanda.Comanda
            ComandaAlfa = $"COMANDA {((e.Row.Cells("NumeroReferencia").Value).ToString())}"
          Case Else
            ComandaAlfa = "COMANDA"
        End Select

        If GridHistorico.DisplayLayout.Bands(0).Columns.Exists("ComandaAlfa") Then e.Row.Cells("ComandaAlfa").Value = ComandaAlfa

      Case 1

        If GridHistorico.DisplayLayout.Bands(1).Columns.Exists("PasadoAlfa") Then
          If CBool(e.Row.Cells("Pasado").Value) Then
            e.Row.Cells("PasadoAlfa").Value = "S"
          Else
            e.Row.Cells("PasadoAlfa").Value = "N"
          End If
        End If

        If GridHistorico.DisplayLayout.Bands(1).Columns.Exists("AnuladoAlfa") Then
          If CBool(e.Row.Cells("Anulado").Value) Then
            e.Row.Cells("AnuladoAlfa").Value = "S"
          Else
            e.Row.Cells("AnuladoAlfa").Value = "N"
          End If
        End If

        If GridHistorico.DisplayLayout.Bands(1).Columns.Exists("TiempoAlfa") Then
          Dim TiempoAlfa As String = ""
          If CBool(e.Row.Cells("Pasado").Value) Then
            Dim Tiempo As New TimeSpan(0, CInt(e.Row.Cells("MinutosDesdeAltaHastaPasado").Value), 0)
            ' Hours are not capped at 24. For example, 135 minutes gives TotalHours 2.25, floored
            ' to 2, plus Minutes 15, so the text is "2:15". 1500 minutes gives "25:00". Lines not
            ' yet passed get an empty string.
            TiempoAlfa = $"{Math.Floor(Tiempo.TotalHours)}:{Tiempo.Minutes:00}"
          End If
          e.Row.Cells("TiempoAlfa").Value = TiempoAlfa
        End If

      Case 2

        If GridHistorico.DisplayLayout.Bands(2).Columns.Exists("UdsAlfa") Then
          Dim Unidades As Decimal = CDec(e.Row.Cells("Unidades").Value)
          Dim UdsAlia As String = zDecimales.bDec(Unidades, 0)
          Dim TipoSubLinea As Short = CShort(e.Row.Cells("TipoSubLinea").Value)
          ' A FastFood subline with zero units shows "SIN". Any other subline shows the text that
          ' zDecimales.bDec returns.
          If TipoSubLinea = CapaDatosCocina.ClsHistorico.TipoSublinea.FastFood AndAlso Unidades = 0 Then
            UdsAlia = "SIN"
          End If
          e.Row.Cells("UdsAlfa").Value = UdsAlia
        End If

    End Select

  End Sub

  Private Sub GridHistorico_AfterRowActivate(sender As Object, e As EventArgs) Handles GridHistorico.AfterRowActivate
    ' Clearing the active row after each activation, and the active cell in the next handler,
    ' leaves no row or cell active in the grid.
    GridHistorico.ActiveRow = Nothing
  End Sub

  Private Sub GridHistorico_AfterCellActivate(sender As Object, e As EventArgs) Handles GridHistorico.AfterCellActivate
    GridHistorico.ActiveCell = Nothing
  End Sub

End Class
