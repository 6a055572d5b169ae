' Sets up the display of the form's grids and search field before use. Three grids get an extra
' "Descripcion" column, then each grid hides every column and re-shows a fixed set with widths,
' captions from Traduc and left-to-right order. The "Codigo" search box is tied to the Salones
' table, the table range list is sorted by "Mesa", and the Recargo field is hidden when
' ControlLayoutHelper reports bars or hospitality mode.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Traducs.Traducs

Partial Public Class SalonesForm
    Inherits CapaUtil.zFormBase

#Region "--------------------------------- CONFIGURACION ZFORMBASE -----------------------------"
    Private Sub ConfigurarFormulario()
        ' The "Descripcion" key is added before the layout blocks below because they look it up by
        ' name. Without these three lines, .Columns("Descripcion") would not find a column in
        ' these grids. NivelesGrid gets no such line, so its band must already hold that key.
        Me.SalonesTipoPrecioGrid.DisplayLayout.Bands(0).Columns.Add().Key = "Descripcion"
        Me.SalonesPlusAperturaGrid.DisplayLayout.Bands(0).Columns.Add().Key = "Descripcion"
        Me.SalonesAperturaPaxGrid.DisplayLayout.Bands(0).Columns.Add().Key = "Descripcion"
        ' The search box fills the Codigo control and queries the Salones table, reading the
        ' Codigo and Descripcion columns.
        Me.CodigoBuscar.Cfg01_ControlEnlace = Me.Codigo
        Me.CodigoBuscar.Cfg02_TablaSQL = "Salones"
        Me.CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"
        With Me.SalonesTipoPrecioGrid.DisplayLayout.Bands(0)
            ' The grid hides every column first, then shows only the ones named below. Any other
            ' column in the band stays hidden, including ones added to the data source later,
            ' unless it is listed here. The loop also hides the Descripcion column added above,
            ' which is shown again a few lines down.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Turno").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Tipo_Precio").Hidden = False
            .Columns("Hora_Feliz").Hidden = False
            .Columns("Turno").Width = 75
            .Columns("Descripcion").Width = 270
            .Columns("Tipo_Precio").Width = 88
            .Columns("Hora_Feliz").Width = 106
            .Columns("Turno").Header.Caption = Traduc(3755)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            ' The literal " (1/5)" is appended to the translated text, so this header differs from
            ' the Precio headers in the other two grids.
            .Columns("Tipo_Precio").Header.Caption = Traduc(3530) & " (1/5)"
            .Columns("Hora_Feliz").Header.Caption = Traduc(3758)
            ' VisiblePosition sets the order from left to right, starting at 0. Turno shows first
            ' and Hora_Feliz last.
            .Columns("Turno").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Tipo_Precio").Header.VisiblePosition = 2
            .Columns("Hora_Feliz").Header.VisiblePosition = 3
        End With
        ' This grid and SalonesAperturaPaxGrid use the same columns, widths, captions and order. A
        ' change to one probably needs the same change in the other to keep them alike.
        With Me.SalonesPlusAperturaGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Aplicar_Precio_Turno").Hidden = False
            .Columns("Articulo").Width = 120
            .Columns("Descripcion").Width = 240
            .Columns("Unidades").Width = 60
            .Columns("Precio").Width = 70
            .Columns("Aplicar_Precio_Turno").Width = 135
            .Columns("Articulo").Header.Caption = Traduc(3592)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Unidades").Header.Caption = Traduc(3759)
            .Columns("Precio").Header.Caption = Traduc(3530)
            .Columns("Aplicar_Precio_Turno").Header.Caption = Traduc(3760)
            .Columns("Articulo").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Unidades").Header.VisiblePosition = 2
            .Columns("Precio").Header.VisiblePosition = 3
            .Columns("Aplicar_Precio_Turno").Header.VisiblePosition = 4
        End With
        With Me.SalonesAperturaPaxGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Aplicar_Precio_Turno").Hidden = False
            .Columns("Articulo").Width = 120
            .Columns("Descripcion").Width = 240
            .Columns("Unidades").Width = 60
            .Columns("Precio").Width = 70
            .Columns("Aplicar_Precio_Turno").Width = 135
            .Columns("Articulo").Header.Caption = Traduc(3592)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Unidades").Header.Caption = Traduc(3759)
            .Columns("Precio").Header.Caption = Traduc(3530)
            .Columns("Aplicar_Precio_Turno").Header.Caption = Traduc(3760)
            .Columns("Articulo").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Unidades").Header.VisiblePosition = 2
            .Columns("Precio").Header.VisiblePosition = 3
            .Columns("Aplicar_Precio_Turno").Header.VisiblePosition = 4
        End With
        ' No VisiblePosition is set here, so Nivel and Descripcion keep the order they already
        ' have in the band.
        With Me.NivelesGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Nivel").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Nivel").Width = 70
            .Columns("Descripcion").Width = 240
            .Columns("Nivel").Header.Caption = Traduc(21681)
            .Columns("Descripcion").Header.Caption = Traduc(51)
        End With
        ' Only Mesa is shown, so this grid displays one column of table identifiers.
        With Me.ListaMesasGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Mesa").Hidden = False
            .Columns("Mesa").Header.Caption = Traduc(16164)
        End With
        ' The binding source sorts by the Mesa column in ascending order, since no direction is
        ' given.
        Me.RangoMesasBindingSource.Sort = "Mesa"
        ' In bars or hospitality mode, the surcharge box is hidden and disabled along with its
        ' label. In other modes, these controls keep their designer settings.
        If ControlLayoutHelper.EsModoBaresOHosteleria() Then
            Me.Recargo.Visible = False
            Me.Recargo.Enabled = False
            Me.LblRecargo.Visible = False
        End If
    End Sub
#End Region

End Class
