' Modal search dialog that loads order headers into a grid and returns the order number the user
' picks. Seleccionar chooses the visible columns and option items, then blocks in ShowDialog until
' the Ver Comanda button stores the selected row's order and terminal numbers and closes. Users
' can filter by the column named in the option editor by typing a number on the keypad, or pick
' the last option to list modified orders. mColumnfilter is shared state: OnLoad and the option
' handler replace it, and the keypad timer edits its conditions. A value of -1 means nothing was
' chosen.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports CapaUtil

Public Class FormBusquedaSeleccion
    Inherits FormBaseVisualConPie
    Private mColumnfilter As ColumnFilter
    Private mNumTerminalSeleccionado As Decimal
    Private mNumComandaSeleccionada As Decimal

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ZPantalla As Screen = Screen.FromControl(Me)
        ' Factors are relative to a 1024x768 layout; for example, a 1280x1024 screen gives 1.25
        ' horizontally and about 1.333 vertically.
        Dim escala As SizeF
        escala = New SizeF(ZPantalla.Bounds.Width / 1024, ZPantalla.Bounds.Height / 768)
        Scale(escala)

        ' Font sizes are scaled by the vertical factor only.
        Dim FullationTemp As FontData = TellaNoEditorOptionCampo.Appearance.FontData
        With FullationTemp
            FullationTemp.SizeInPoints = .SizeInPoints * escala.Height
        End With

        ' The keypad display height and top margin follow the same vertical factor.
        ZCalculadora1.PantallaHeight = CInt(ZCalculadora1.PantallaHeight * escala.Height)
        ZCalculadora1.MargenSup = CInt(ZCalculadora1.MargenSup * escala.Height)

        GridComandas.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        With GridComandas.DisplayLayout.Appearance.FontData
            .SizeInPoints = .SizeInPoints * escala.Height
        End With
        With GridComandas.DisplayLayout.Override.RowAppearance.FontData
            .SizeInPoints = .SizeInPoints * escala.Height
        End With

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ' Binds the initial filter to the column named by the option editor's value, so the keypad
        ' timer has a filter before any option change.
        mColumnfilter = GridComandas.Rows.ColumnFilters(CStr(TellaNoEditorOptionCampo.Value))
        Cargar()
    End Sub

    Private Sub Cargar()

        Dim ZTableAdapt As New zTableAdapter
        ZTableAdapt.Fill(DsMonitorCocina1.CabeceraComanda, "*", "CabeceraComanda", "", "", False, True, "")

    End Sub

    Public Function Seleccionar(ByVal NumeracionesVisibles As Integer) As Decimal
        ' Reset first, so closing with Salir returns -1 and the terminal property also reads -1.
        mNumTerminalSeleccionado = -1
        mNumComandaSeleccionada = -1

        Dim ColumnasVisibles As New List(Of String) From {"Num_Comanda", "NumeroReferencia", "NombreEmpleadoApertura", "Comensales", "HoraAlta", "HoraModificacion", "SuTurno"}

        ' Hides every column whose key is not in the list above.
        Dim enumerador As ColumnEnumerator = GridComandas.DisplayLayout.Bands(0).Columns.GetEnumerator()
        While enumerador.MoveNext()
            Dim columna As UltraGridColumn = enumerador.Current
            columna.Hidden = Not ColumnasVisibles.Contains(columna.Key)
        End While

        ' With 0, SuTurno is hidden and option item 1 is removed. With 1, item 1 is checked before
        ' item 0 is removed, which leaves that option selected, and Num_Comanda is hidden. Any
        ' other value keeps all items.
        If NumeracionesVisibles = 0 Then
            GridComandas.DisplayLayout.Bands(0).Columns("SuTurno").Hidden = True
            TellaNoEditorOptionCampo.Items.RemoveAt(1)
        ElseIf NumeracionesVisibles = 1 Then
            TellaNoEditorOptionCampo.CheckedIndex = 1
            TellaNoEditorOptionCampo.Items.RemoveAt(0)
            GridComandas.DisplayLayout.Bands(0).Columns("Num_Comanda").Hidden = True
        End If

        ' Blocks until a handler closes the form, then returns whatever the click handler stored.
        Me.ShowDialog()
        Return mNumComandaSeleccionada
    End Function

    Private Sub TellaNoBotonSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TellaNoBotonSalir.Click
        Me.Close()
    End Sub

    Private Sub TellaNoBotonVerComanda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TellaNoBotonVerComanda.Click
        ' Acts only when exactly one row is selected. Filtered-out rows are ignored, so a row
        ' hidden by the filter cannot be returned.
        If GridComandas.Selected.Rows.Count = 1 Then
            Try
                If GridComandas.Selected.Rows(0).IsFilteredOut Then
                    Exit Sub
                Else
                    mNumComandaSeleccionada = CDec(GridComandas.Selected.Rows(0).Cells("Num_Comanda").Value)
                    mNumTerminalSeleccionado = CDec(GridComandas.Selected.Rows(0).Cells("Terminal").Value)
                    Me.Close()
                End If
            Catch ex As Exception
                ' If a cell cannot be converted, both values go back to -1 and the dialog stays
                ' open.
                mNumComandaSeleccionada = -1
                mNumTerminalSeleccionado = -1
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Terminal of the order picked in the last Seleccionar call, or -1 if none.
    ''' </summary>
    Public ReadOnly Property numTerminalSeleccionado As Decimal
        Get
            Return mNumTerminalSeleccionado
        End Get
    End Property

    Private Sub BtnInicio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnInicio.Click
        GridComandas.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.First)
    End Sub


    Private Sub BtnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUp.Click
        GridComandas.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.LineUp)
    End Sub

    Private Sub BtnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDown.Click
        GridComandas.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.LineDown)
    End Sub

    Private Sub BtnFin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnFin.Click
        GridComandas.DisplayLayout.RowScrollRegions(0).Scroll(RowScrollAction.Last)
    End Sub


    Private Sub TellaNoEditorOptionCampo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TellaNoEditorOptionCampo.ValueChanged
        GridComandas.SuspendLayout()

        GridComandas.Rows.ColumnFilters.ClearAllFilters()
        GridComandas.DisplayLayout.Bands(0).SortedColumns.Clear()
        GridComandas.Selected.Rows.Clear()

        ' The last option item is the modified-orders mode. Removing items in Seleccionar changes
        ' which index is last.
        Dim MostrarModificadas As Boolean = TellaNoEditorOptionCampo.CheckedIndex = TellaNoEditorOptionCampo.Items.Count - 1

        ZCalculadora1.Enabled = Not MostrarModificadas

        Dim ColumnaSeleccionada As UltraGridColumn
        ' If the option value names no column, the filters stay cleared and the handler stops.
        Try
            ColumnaSeleccionada = GridComandas.DisplayLayout.Bands(0).Columns(CStr(TellaNoEditorOptionCampo.Value))
            If MostrarModificadas Then
                mColumnfilter = GridComandas.Rows.ColumnFilters("TiempoDeModificacion")
            Else
                mColumnfilter = GridComandas.Rows.ColumnFilters(ColumnaSeleccionada)
            End If
        Catch ex As Exception
            GridComandas.ResumeLayout()
            Exit Sub
        End Try

        ' The second argument sorts descending, which applies only in modified-orders mode.
        GridComandas.DisplayLayout.Bands(0).SortedColumns.Add(ColumnaSeleccionada, MostrarModificadas)


        If MostrarModificadas OrElse ZCalculadora1.LabCal <> "" Then
            Dim ColumnaModificadas As New FilterCondition
            ' Modified mode keeps rows with TiempoDeModificacion greater than 0, newest
            ' HoraModificacion first. Otherwise it keeps rows equal to the keypad number.
            If MostrarModificadas Then
                ColumnaModificadas.CompareValue = 0
                ColumnaModificadas.ComparisionOperator = FilterComparisionOperator.GreaterThan
                GridComandas.DisplayLayout.Bands(0).SortedColumns.Add("HoraModificacion", True)
            Else
                ColumnaModificadas.ComparisionOperator = FilterComparisionOperator.Equals
                ColumnaModificadas.CompareValue = ZCalculadora1.LabCal_Integer

            End If
            mColumnfilter.FilterConditions.Add(ColumnaModificadas)
        End If
        GridComandas.ResumeLayout()


    End Sub

    Private Sub ZCalculadora1_ClickTecla(Funcion As zModTiposTPV.FuncionesTecla, ByRef Cancel As Boolean) Handles ZCalculadora1.ClickTecla
        ' Disabling then enabling restarts the countdown, so the filter updates once typing pauses
        ' rather than on each key. In modified mode, keypresses are ignored.
        If TellaNoEditorOptionCampo.CheckedIndex <> TellaNoEditorOptionCampo.Items.Count - 1 Then
            TimerCalculadoraPulsada.Enabled = False
            TimerCalculadoraPulsada.Enabled = True
        End If
    End Sub

    Private Sub TimerCalculadoraPulsada_Tick(sender As Object, e As EventArgs) Handles TimerCalculadoraPulsada.Tick
        ' One-shot: the timer stops itself on each tick.
        TimerCalculadoraPulsada.Enabled = False
        If TellaNoEditorOptionCampo.CheckedIndex <> TellaNoEditorOptionCampo.Items.Count - 1 Then
            ' An empty keypad removes the condition, so all rows show again.
            If ZCalculadora1.LabCal = "" Then
                mColumnfilter.FilterConditions.Clear()
                Exit Sub
            End If
            GridComandas.Selected.Rows.Clear()
            ' The existing condition is updated instead of adding another one. For example, typing
            ' 1 then 2 leaves a single condition equal to 12.
            If mColumnfilter.FilterConditions.Count > 0 Then
                mColumnfilter.FilterConditions(0).CompareValue = ZCalculadora1.LabCal_Integer
            Else
                Dim ColumnaModificadas As New FilterCondition
                ColumnaModificadas.ComparisionOperator = FilterComparisionOperator.Equals
                ColumnaModificadas.CompareValue = ZCalculadora1.LabCal_Integer
                mColumnfilter.FilterConditions.Add(ColumnaModificadas)
            End If
        End If
    End Sub

End Class
