' Sets up the planning form's lookup control and grids. CodigoBuscar is pointed at the Codigo
' control, the Planning table and two of its columns. ScheduleGrid and both bands of ServicesGrid
' first hide every column and then re-show only a chosen few, giving each a fixed width and a
' caption built from Traduc. Because of this hide-all-then-show pattern, any other column in the
' bound data stays hidden. The method works on the columns the bands already hold, so the grids
' must have their bands and columns before it runs.
Imports Traducs.Traducs

Partial Public Class PlanningForm

    ''' <summary>
    ''' Only writes configuration. Each named column it looks up by key must already exist in its
    ''' band.
    ''' </summary>
    Private Sub Inicializar_Relaciones()

        ' The lookup is tied to the Codigo control. The table and its columns are given as plain
        ' strings, so a renamed table or column is not caught when the code compiles.
        Me.CodigoBuscar.Cfg01_ControlEnlace = Me.Codigo
        Me.CodigoBuscar.Cfg02_TablaSQL = "Planning"
        ' Column names are comma-separated with no spaces, Codigo first and then Descripcion.
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        Me.ScheduleGrid.IgnorarDescartadoLineas = True
        With Me.ScheduleGrid.DisplayLayout.Bands(0)
            ' Hides every column present at call time by index. An empty band runs no iterations,
            ' and columns added later are not touched.
            For colIndex As Integer = 0 To .Columns.Count - 1
                .Columns(colIndex).Hidden = True
            Next

            ' Re-shows Descripcion after the loop, so it is the only visible ScheduleGrid column,
            ' 100 wide.
            .Columns("Descripcion").Hidden = False

            .Columns("Descripcion").Width = 100

            .Columns("Descripcion").Header.Caption = Traduc(51)

        End With

        With Me.ServicesGrid.DisplayLayout.Bands(0)
            For colIndex As Integer = 0 To .Columns.Count - 1
                .Columns(colIndex).Hidden = True
            Next

            ' Re-shows 22 columns after the hide-all loop: the code column, Descripcion, and
            ' Bloqueo_1 through Bloqueo_20.
            .Columns("Codigo_Servicio_Empleado").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Bloqueo_1").Hidden = False
            .Columns("Bloqueo_2").Hidden = False
            .Columns("Bloqueo_3").Hidden = False
            .Columns("Bloqueo_4").Hidden = False
            .Columns("Bloqueo_5").Hidden = False
            .Columns("Bloqueo_6").Hidden = False
            .Columns("Bloqueo_7").Hidden = False
            .Columns("Bloqueo_8").Hidden = False
            .Columns("Bloqueo_9").Hidden = False
            .Columns("Bloqueo_10").Hidden = False
            .Columns("Bloqueo_11").Hidden = False
            .Columns("Bloqueo_12").Hidden = False
            .Columns("Bloqueo_13").Hidden = False
            .Columns("Bloqueo_14").Hidden = False
            .Columns("Bloqueo_15").Hidden = False
            .Columns("Bloqueo_16").Hidden = False
            .Columns("Bloqueo_17").Hidden = False
            .Columns("Bloqueo_18").Hidden = False
            .Columns("Bloqueo_19").Hidden = False
            .Columns("Bloqueo_20").Hidden = False

            .Columns("Codigo_Servicio_Empleado").Width = 75
            .Columns("Descripcion").Width = 250
            ' The total visible width of this band is 75 + 250 + 20 × 70 = 1725.
            .Columns("Bloqueo_1").Width = 70
            .Columns("Bloqueo_2").Width = 70
            .Columns("Bloqueo_3").Width = 70
            .Columns("Bloqueo_4").Width = 70
            .Columns("Bloqueo_5").Width = 70
            .Columns("Bloqueo_6").Width = 70
            .Columns("Bloqueo_7").Width = 70
            .Columns("Bloqueo_8").Width = 70
            .Columns("Bloqueo_9").Width = 70
            .Columns("Bloqueo_10").Width = 70
            .Columns("Bloqueo_11").Width = 70
            .Columns("Bloqueo_12").Width = 70
            .Columns("Bloqueo_13").Width = 70
            .Columns("Bloqueo_14").Width = 70
            .Columns("Bloqueo_15").Width = 70
            .Columns("Bloqueo_16").Width = 70
            .Columns("Bloqueo_17").Width = 70
            .Columns("Bloqueo_18").Width = 70
            .Columns("Bloqueo_19").Width = 70
            .Columns("Bloqueo_20").Width = 70

            .Columns("Codigo_Servicio_Empleado").Header.Caption = Traduc(3735)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            ' Each caption is the text returned by Traduc(21680) plus a space and a number. The
            ' number matches the column's own number; for example, Bloqueo_12 gets that text
            ' followed by " 12".
            .Columns("Bloqueo_1").Header.Caption = Traduc(21680) + " 1"
            .Columns("Bloqueo_2").Header.Caption = Traduc(21680) + " 2"
            .Columns("Bloqueo_3").Header.Caption = Traduc(21680) + " 3"
            .Columns("Bloqueo_4").Header.Caption = Traduc(21680) + " 4"
            .Columns("Bloqueo_5").Header.Caption = Traduc(21680) + " 5"
            .Columns("Bloqueo_6").Header.Caption = Traduc(21680) + " 6"
            .Columns("Bloqueo_7").Header.Caption = Traduc(21680) + " 7"
            .Columns("Bloqueo_8").Header.Caption = Traduc(21680) + " 8"
            .Columns("Bloqueo_9").Header.Caption = Traduc(21680) + " 9"
            .Columns("Bloqueo_10").Header.Caption = Traduc(21680) + " 10"
            .Columns("Bloqueo_11").Header.Caption = Traduc(21680) + " 11"
            .Columns("Bloqueo_12").Header.Caption = Traduc(21680) + " 12"
            .Columns("Bloqueo_13").Header.Caption = Traduc(21680) + " 13"
            .Columns("Bloqueo_14").Header.Caption = Traduc(21680) + " 14"
            .Columns("Bloqueo_15").Header.Caption = Traduc(21680) + " 15"
            .Columns("Bloqueo_16").Header.Caption = Traduc(21680) + " 16"
            .Columns("Bloqueo_17").Header.Caption = Traduc(21680) + " 17"
            .Columns("Bloqueo_18").Header.Caption = Traduc(21680) + " 18"
            .Columns("Bloqueo_19").Header.Caption = Traduc(21680) + " 19"
            .Columns("Bloqueo_20").Header.Caption = Traduc(21680) + " 20"
        End With

        ' Bands(1) is the grid's second band, so ServicesGrid needs at least two bands here. The
        ' same hide-all-then-show pattern applies to it.
        With Me.ServicesGrid.DisplayLayout.Bands(1)
            For colIndex As Integer = 0 To .Columns.Count - 1
                .Columns(colIndex).Hidden = True
            Next

            ' Only these three columns stay visible in the second band, taking 100 + 100 + 300 =
            ' 500 in width.
            .Columns("Fecha_Inicial").Hidden = False
            .Columns("Fecha_Final").Hidden = False
            .Columns("Motivo").Hidden = False

            .Columns("Fecha_Inicial").Width = 100
            .Columns("Fecha_Final").Width = 100
            .Columns("Motivo").Width = 300

            .Columns("Fecha_Inicial").Header.Caption = Traduc(22580)
            .Columns("Fecha_Final").Header.Caption = Traduc(22581)
            .Columns("Motivo").Header.Caption = Traduc(621)
        End With
    End Sub
End Class
