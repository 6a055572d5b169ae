' Shows, in a modal dialog, the state that the external kitchen monitors report for one order,
' fetched asynchronously through an EmisorWCFMonitores. Seleccionar checks the emitter, starts the
' query and only then opens the dialog. OnLoad lays out a four-band hierarchical grid, and OnShown
' shows the waiting splash only while the query is still running. finConsulta hides that splash,
' then either reports the failure and closes the form or binds the returned dataset and expands
' every row. The fields sp and mTaskConsulta carry state between these steps, so the query has to
' be started before ShowDialog runs.
Imports CapaDatosCocina
Imports CapaRecursos
Imports CapaUtil
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports ClienteWCFMonitores

Public Class FormVerEstadoMonitoresExternos

    ''' <summary>
    ''' Set by Seleccionar and used only to launch the state query.
    ''' </summary>
    Private mEmisorConsultaComanda As EmisorWCFMonitores
    Private mNumComanda As Integer
    Private mCodTerminal As Integer

    ''' <summary>
    ''' Continuation task that OnShown checks, through IsCompleted, to decide whether the splash is
    ''' needed at all.
    ''' </summary>
    Private mTaskConsulta As Task

    ''' <summary>
    ''' Replaced in Seleccionar before the query starts, so finConsulta and OnShown act on the same
    ''' splash instance.
    ''' </summary>
    Private sp As New SplashEspere2

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub Seleccionar(ByVal emisor As EmisorWCFMonitores, ByVal numComanda As Integer, ByVal codTerminal As Integer)

        ' With no emitter, or an inactive one, the user gets a message and the dialog never opens;
        ' mTaskConsulta stays Nothing.
        If emisor Is Nothing OrElse Not emisor.Activo Then
            zInterCU.MessageBoxOk("No exiten monitores activos", zMsgBox.EstiloBasico.Exclamacion, 0, False)
            Exit Sub
        End If

        mEmisorConsultaComanda = emisor
        Text = "Estado en Monitores"
        mNumComanda = numComanda
        mCodTerminal = codTerminal
        sp = New SplashEspere2
        ' The query starts before the dialog opens, and finConsulta runs on the UI thread
        ' once it completes. It may finish before or after the form is shown.
        mTaskConsulta = mEmisorConsultaComanda.DameEstadoDeLacomandaAsync(numComanda, codTerminal).ContinueWith(AddressOf finConsulta, TaskScheduler.FromCurrentSynchronizationContext())

        ' ShowDialog blocks until the form closes, and its message loop is what lets the
        ' continuation, scheduled on the caller's synchronization context, run while the dialog is
        ' open. TaskScheduler.FromCurrentSynchronizationContext requires a current context, so
        ' Seleccionar must be called from the UI thread.
        ShowDialog()


    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)

        ' Maps numeric Estado codes to text for band 1; some texts repeat (3 and 7 both read
        ' "Pasada", 4 and 6 both "Pasada y Avisada").
        Dim Lista As New ValueList

        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 0, .DisplayText = "Nueva"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 1, .DisplayText = "Cantada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 3, .DisplayText = "Pasada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 4, .DisplayText = "Pasada y Avisada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 6, .DisplayText = "Pasada y Avisada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 7, .DisplayText = "Pasada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 10, .DisplayText = "Anulada"})
        Lista.ValueListItems.Add(New ValueListItem With {.DataValue = 11, .DisplayText = "Traspasada"})

        ComandaCocinaGrid.DisplayLayout.ValueLists.Add(Lista)

        ' Band 0 is the top level. Every column is first hidden and made ActivateOnly, which
        ' allows selecting but not editing, and only Nivel, Descripcion and IdEmisor are shown
        ' again.
        With ComandaCocinaGrid.DisplayLayout.Bands(0)
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.ActivateOnly
            Next
            .Override.HeaderPlacement = HeaderPlacement.FixedOnTop

            .Columns("Nivel").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Estado").Hidden = True
            .Columns("IdEmisor").Hidden = False

            .Columns("Nivel").Width = 45
            .Columns("Descripcion").Width = 265
            .Columns("IdEmisor").Width = 265

        End With

        ' Band 1 is the only band that shows column headers and the Estado column, which is
        ' decoded through Lista.
        With ComandaCocinaGrid.DisplayLayout.Bands(1)

            .ColHeadersVisible = True

            .Override.HeaderPlacement = HeaderPlacement.FixedOnTop

            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.ActivateOnly
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Estado").Hidden = False
            .Columns("Estado").ValueList = Lista

            .Columns("Unidades").Header.Caption = "Uds"
            .Columns("Descripcion").Header.Caption = "Descripción"

            ' The mask depends on zDecimales.Uds; for example, if Uds is 2 the mask is
            ' "{LOC}{double:-10.2}", a signed number with up to 10 integer digits, 2 decimals and
            ' locale separators.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").Header.Appearance.TextHAlign = HAlign.Left

            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 265
            .Columns("Estado").Width = 45

        End With

        ' Bands 2 and 3 repeat band 1's Unidades and Descripcion setup, but without headers or
        ' Estado.
        With ComandaCocinaGrid.DisplayLayout.Bands(2)

            .ColHeadersVisible = False

            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.ActivateOnly
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False

            .Columns("Unidades").Header.Caption = "Uds"
            .Columns("Descripcion").Header.Caption = "Descripción"

            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").Header.Appearance.TextHAlign = HAlign.Left

            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 265

        End With

        With ComandaCocinaGrid.DisplayLayout.Bands(3)

            .ColHeadersVisible = False

            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.ActivateOnly
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False

            .Columns("Unidades").Header.Caption = "Uds"
            .Columns("Descripcion").Header.Caption = "Descripción"

            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").Header.Appearance.TextHAlign = HAlign.Left

            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 265

        End With

        ComandaCocinaGrid.DisplayLayout.Bands(0).Indentation = 0
        ComandaCocinaGrid.DisplayLayout.Scrollbars = Scrollbars.Horizontal

        ComandaCocinaGrid.DisplayLayout.Override.RowAppearance.BorderAlpha = Alpha.Transparent
        ComandaCocinaGrid.DisplayLayout.Override.CellAppearance.BorderAlpha = Alpha.Transparent

        ' ResizeAllColumns scales the widths set above to fill the grid, so they work as
        ' proportions rather than exact pixels.
        ComandaCocinaGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns

        ComandaCocinaGrid.DisplayLayout.Override.GroupByRowDescriptionMask = "'[value]'"

        ' The data may not be bound yet at this point, so finConsulta calls ExpandAll again after
        ' binding.
        ComandaCocinaGrid.Rows.ExpandAll(True)


    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)


        ' When the query finished before the form appeared, no splash is shown, because
        ' finConsulta has already run and would never hide it.
        If mTaskConsulta Is Nothing OrElse Not mTaskConsulta.IsCompleted Then
            sp.zMostrar("Cargando ...")
        End If


    End Sub

    Private Sub SalirBotonNaranja_Click(sender As Object, e As EventArgs) Handles SalirBotonNaranja.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires InitializeRow on all rows, then walks each top-level row recursively through
    ''' ExpandirLinea.
    ''' </summary>
    Public Sub Expandir()
        ComandaCocinaGrid.Rows.Refresh(Infragistics.Win.UltraWinGrid.RefreshRow.FireInitializeRow)


        For Each linea As UltraGridRow In ComandaCocinaGrid.DisplayLayout.Rows
            ExpandirLinea(linea)
        Next

    End Sub

    ''' <summary>
    ''' Rows without child bands only make sure their ancestors are expanded. Rows with children are
    ''' expanded, each child band is reloaded from the data source and re-initialized, and then the
    ''' method recurses into its rows, so the depth is bounded by the number of bands.
    ''' </summary>
    Private Sub ExpandirLinea(linea As UltraGridRow)
        If linea.ChildBands Is Nothing Then
            linea.ExpandAncestors()
        Else
            linea.Expanded = True
            For Each child As UltraGridChildBand In linea.ChildBands

                child.Rows.Refresh(RefreshRow.ReloadData)

                child.Rows.Refresh(RefreshRow.FireInitializeRow)

                For Each fila As UltraGridRow In child.Rows
                    ExpandirLinea(fila)
                Next

            Next
        End If
    End Sub

    Private Sub GrabarLayoutBotonNaranja_Click(sender As Object, e As EventArgs)
        ' Fixed path under C:\temp; the file must be deleted first because OpenWrite does not
        ' truncate, and a shorter layout would otherwise leave old trailing bytes.
        Dim Fichero As New IO.FileInfo(IO.Path.Combine("C:" & IO.Path.DirectorySeparatorChar & "temp" & IO.Path.DirectorySeparatorChar, "ComandaMonitor.bdplyt"))

        If Fichero.Exists Then

            Fichero.Delete()

        End If

        Using ins = Fichero.OpenWrite
            ComandaCocinaGrid.DisplayLayout.Save(ins)
        End Using
    End Sub

    Private Sub AntLineas_Click(sender As Object, e As EventArgs) Handles AntLineas.Click

        ' Pages the active scroll region up, while SigLineas pages it down, one visible page at a
        ' time.
        ComandaCocinaGrid.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.PageUp)

    End Sub

    Private Sub SigLineas_Click(sender As Object, e As EventArgs) Handles SigLineas.Click
        ComandaCocinaGrid.ActiveRowScrollRegion.Scroll(Infragistics.Win.UltraWinGrid.RowScrollAction.PageDown)
    End Sub


    ''' <summary>
    ''' Normally runs on the UI thread through the scheduler passed in Seleccionar, so
    ''' InvokeRequired is then false and the direct branches run.
    ''' </summary>
    Private Sub finConsulta(TaskDs As Task(Of DsEmisionCocina))


        ' Grid, binding and splash belong to the UI thread, so every step below is marshalled
        ' through Invoke when called from another thread.
        If Me.InvokeRequired Then
            Invoke(Sub()
                       If sp IsNot Nothing Then
                           sp.zOcultar()
                       End If

                   End Sub)
        Else
            If sp IsNot Nothing Then
                sp.zOcultar()
            End If
        End If


        ' On failure the form closes after the message, which makes ShowDialog in Seleccionar
        ' return.
        If TaskDs.IsFaulted Then
            If Me.InvokeRequired Then
                Invoke(Sub()
                           zInterCU.MessageBoxOk("Not se ha podido cargar la información", zMsgBox.EstiloBasico.Exclamacion, 0, False)
                           Me.Close()
                       End Sub)
            Else

                zInterCU.MessageBoxOk("Not se ha podido cargar la información", zMsgBox.EstiloBasico.Exclamacion, 0, False)
                Me.Close()
            End If
        Else

            ' The task has already completed when the continuation runs, so Result returns at once
            ' instead of blocking.
            Dim ds = TaskDs.Result

            If Me.InvokeRequired Then
                Invoke(Sub()
                           ' Assigning the dataset and binding source replaces the grid's rows,
                           ' and ExpandAll(True) opens every band level of the newly bound data.
                           DsEmisionCocina = ds
                           NivelesBindingSource.DataSource = ds
                           ComandaCocinaGrid.Rows.ExpandAll(True)

                       End Sub)
            Else
                DsEmisionCocina = ds
                NivelesBindingSource.DataSource = ds
                ComandaCocinaGrid.Rows.ExpandAll(True)
            End If
        End If

    End Sub


End Class
