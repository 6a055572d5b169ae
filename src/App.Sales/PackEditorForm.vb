' Sets up the two read-only Infragistics grids that list an order's lines and the supplements
' added to them. The single routine treats both grids the same way. It applies a shared row and
' header colour scheme, hides every column and then shows a fixed subset in a set order. It sizes
' the description column to take the leftover width and sets captions from numeric text lookups in
' Traducs. The module fields are declared here and start with their language defaults.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos
Imports CapaUtil


Partial Public Class PackEditorForm
    Inherits System.Windows.Forms.Form


#Region " Declaraciones "


    ''' <summary>
    ''' Starts as False because it has no initializer, like every Boolean field declared here.
    ''' </summary>
    Dim mbl_ActualizacionDeGridsBloqueada As Boolean
    Dim mt_gc_DesglosePLU As ModTiposTpv.TiposDesgloseComandas
    ''' <summary>
    ''' Color fields start as Color.Empty and Integer fields start as 0 until they are assigned.
    ''' </summary>
    Dim mt_gc_colorVerde As System.Drawing.Color
    Dim mt_gc_colorNaranja As System.Drawing.Color
    Dim mt_gc_colorRojo As System.Drawing.Color
    Dim mt_gc_UdsExtPermitidas As Integer
    Dim mt_gc_colorVerdeTexto As System.Drawing.Color
    Dim mt_gc_colorNaranjaTexto As System.Drawing.Color
    Dim mt_gc_colorRojoTexto As System.Drawing.Color
    Dim mt_gc_UdsMaxOpcionales As Integer
    Dim mt_gc_contenidoPLUs As ModTiposTpv.ContenidoPLUs
    Dim mt_gc_PanelCalculadoraActivado As Boolean

#End Region


#Region " Procedimientos Públicos "


#End Region


#Region " Procedimientos Privados "


    ''' <summary>
    ''' Band 0 and the columns keyed "Unidades", "Descripcion", "Precio", "Total_Linea" and, for
    ''' CommandsGrid, "Suplemento" must already exist, so this must run after both grids are bound
    ''' to data.
    ''' </summary>
    Private Sub ConfigureGrids()
        Me.CommandsGrid.DisplayLayout.Appearance.TextVAlign = Infragistics.Win.VAlign.Middle
        ' Blocking add, delete and update makes the grid display-only, and RowSelect makes a click
        ' highlight the whole line instead of entering a cell.
        With Me.CommandsGrid.DisplayLayout.Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            .CellClickAction = CellClickAction.RowSelect
            .MinRowHeight = 30
            ' The same pale yellow is used for rows and headers, so only the navy selection colour
            ' stands out.
            .RowAppearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            .RowAppearance.BorderColor = System.Drawing.Color.Black
            .RowAppearance.ForeColor = System.Drawing.Color.Black
            .HeaderAppearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            .HeaderAppearance.ForeColor = System.Drawing.Color.Black
            .SelectedRowAppearance.BackColor = System.Drawing.Color.Navy
            .SelectedRowAppearance.ForeColor = System.Drawing.Color.White
        End With
        ' Hiding every column first means any other field in the bound source stays out of view,
        ' and only the columns unhidden below appear.
        For Each column As UltraGridColumn In Me.CommandsGrid.DisplayLayout.Bands(0).Columns
            column.Hidden = True
        Next
        With Me.CommandsGrid.DisplayLayout.Bands(0)
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Suplemento").Hidden = False
            .Columns("Total_Linea").Hidden = False
            ' Positions 0 to 4 fix the left-to-right order whatever the order of columns in the
            ' data source.
            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2
            .Columns("Suplemento").Header.VisiblePosition = 3
            .Columns("Total_Linea").Header.VisiblePosition = 4
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            ' Each header copies its column's cell alignment so captions line up with the numbers
            ' beneath them.
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Suplemento").Header.Appearance.TextHAlign = .Columns("Suplemento").CellAppearance.TextHAlign
            .Columns("Total_Linea").Header.Appearance.TextHAlign = .Columns("Total_Linea").CellAppearance.TextHAlign
            .Columns("Unidades").Width = 50
            .Columns("Precio").Width = 90
            .Columns("Suplemento").Width = 90
            .Columns("Total_Linea").Width = 90
            ' Description gets whatever width the four fixed columns leave: for an 800-pixel grid,
            ' 800 − 50 − 90 − 90 − 90 = 480.
            .Columns("Descripcion").Width = Me.CommandsGrid.Width - .Columns("Unidades").Width - .Columns("Precio").Width - .Columns("Suplemento").Width - .Columns("Total_Linea").Width
            ' Captions come from Traducs.Traduc by numeric id, and the same ids are reused for the
            ' matching columns in SupplementsGrid.
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(1565)
            .Columns("Suplemento").Header.Caption = Traducs.Traducs.Traduc(3133)
            .Columns("Total_Linea").Header.Caption = Traducs.Traducs.Traduc(13046)
        End With
        ' Number formatting is applied per column key, with units and the three money columns
        ' handled by separate routines.
        Me.CommandsGrid.AsignarFormatoUnidades("Unidades", 0)
        Me.CommandsGrid.AsignarFormatoPrecio("Precio", 0)
        Me.CommandsGrid.AsignarFormatoPrecio("Suplemento", 0)
        Me.CommandsGrid.AsignarFormatoPrecio("Total_Linea", 0)
        ' This is set after the widths, so the widths above act as relative proportions when every
        ' visible column is stretched or shrunk to fill the grid.
        Me.CommandsGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns

        ' SupplementsGrid gets the same read-only behaviour and colours as CommandsGrid, so
        ' changing one scheme without the other makes the two grids look different.
        Me.SupplementsGrid.DisplayLayout.Appearance.TextVAlign = Infragistics.Win.VAlign.Middle
        With Me.SupplementsGrid.DisplayLayout.Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            .CellClickAction = CellClickAction.RowSelect
            .MinRowHeight = 30
            .RowAppearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            .RowAppearance.BorderColor = System.Drawing.Color.Black
            .RowAppearance.ForeColor = System.Drawing.Color.Black
            .HeaderAppearance.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            .HeaderAppearance.ForeColor = System.Drawing.Color.Black
            .SelectedRowAppearance.BackColor = System.Drawing.Color.Navy
            .SelectedRowAppearance.ForeColor = System.Drawing.Color.White
        End With
        For Each column As UltraGridColumn In Me.SupplementsGrid.DisplayLayout.Bands(0).Columns
            column.Hidden = True
        Next
        ' Only four columns are shown here, with no "Suplemento", so the visible positions run
        ' from 0 to 3.
        With Me.SupplementsGrid.DisplayLayout.Bands(0)
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total_Linea").Hidden = False
            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2
            .Columns("Total_Linea").Header.VisiblePosition = 3
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total_Linea").Header.Appearance.TextHAlign = .Columns("Total_Linea").CellAppearance.TextHAlign
            ' The fixed columns are wider than in CommandsGrid because there is one column fewer
            ' to share the space.
            .Columns("Unidades").Width = 60
            .Columns("Precio").Width = 100
            .Columns("Total_Linea").Width = 100
            ' For a 700-pixel grid this gives 700 − 60 − 100 − 100 = 440 for the description.
            .Columns("Descripcion").Width = Me.SupplementsGrid.Width - .Columns("Unidades").Width - .Columns("Precio").Width - .Columns("Total_Linea").Width
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(1565)
            .Columns("Total_Linea").Header.Caption = Traducs.Traducs.Traduc(13046)
        End With
        Me.SupplementsGrid.AsignarFormatoUnidades("Unidades", 0)
        Me.SupplementsGrid.AsignarFormatoPrecio("Precio", 0)
        Me.SupplementsGrid.AsignarFormatoPrecio("Total_Linea", 0)
        ' As with CommandsGrid, autofit is applied last so that it rescales the widths that were
        ' just set.
        Me.SupplementsGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub


#End Region

End Class
