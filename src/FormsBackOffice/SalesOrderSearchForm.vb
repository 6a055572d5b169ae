' Sets up the two-band orders grid, with order headers in band 0 and their lines in band 1. Each
' band hides all its columns, then shows a fixed set and gives it widths, translated captions and
' right-aligned numeric masks whose decimal places come from zDecimales. ConfigurarGridPedidos
' looks columns up by key in both bands, so the grid must already be bound to data holding those
' columns and a child relation.
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaRecursos
Imports Traducs
Imports Infragistics.Win

Partial Public Class SalesOrderSearchForm

    Private WithEvents FocusTracker As CapaUtil.zClsFoco
    Private DecimalValue1 As Decimal
    Private DecimalValue2 As Decimal
    Private TextValue As String
    Private FlagValue As Boolean
    Private CurrentRow As DataRow

    Private Sub ConfigurarGridPedidos()


        ' Adds the unbound "Estado" column before the hide loop, so the later lookups by that key
        ' find it and the loop hides it like any other column.
        Me.OrdersGrid.DisplayLayout.Bands(0).Columns.Add.Key = "Estado"

        With Me.OrdersGrid.DisplayLayout.Bands(0)

            Dim i As Integer

            ' Hides every column first, so any extra data column stays hidden unless it is shown
            ' below.
            For i = 0 To .Columns.Count - 1

                .Columns(i).Hidden = True

            Next

            .Columns("Serie").Hidden = False
            .Columns("Num_Pedido").Hidden = False
            .Columns("Fecha_Pedido").Hidden = False
            .Columns("Total_Pedido").Hidden = False
            .Columns("Nombre_Delegacion").Hidden = False
            .Columns("Estado").Hidden = False

            .Columns("Serie").Width = 100
            .Columns("Num_Pedido").Width = 100
            .Columns("Fecha_Pedido").Width = 100
            .Columns("Total_Pedido").Width = 100
            .Columns("Nombre_Delegacion").Width = 300
            .Columns("Estado").Width = 150

            .Columns("Serie").Header.Caption = Traduc(39)
            .Columns("Num_Pedido").Header.Caption = Traduc(3610)
            .Columns("Fecha_Pedido").Header.Caption = Traduc(426)
            .Columns("Total_Pedido").Header.Caption = Traduc(3777)
            .Columns("Nombre_Delegacion").Header.Caption = Traduc(68)
            .Columns("Estado").Header.Caption = Traduc(3611)

            ' With zDecimales.Precio = 2 the mask becomes "{LOC}{double:-10.2}": signed, up to 10
            ' integer digits, 2 decimals, with locale separators.
            .Columns("Total_Pedido").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Total_Pedido").CellAppearance.TextHAlign = HAlign.Right

        End With


        ' Swap exchanges the two columns' positions, so the delegation name shows where the total
        ' was and the total moves to the delegation's place.
        Me.OrdersGrid.DisplayLayout.Bands(0).Columns("Nombre_Delegacion").Swap(Me.OrdersGrid.DisplayLayout.Bands(0).Columns("Total_Pedido"))


        ' Band 1 is the child band of order lines, which exists only if the bound data has a
        ' relation below the orders.
        With Me.OrdersGrid.DisplayLayout.Bands(1)

            Dim i As Integer

            For i = 0 To .Columns.Count - 1

                .Columns(i).Hidden = True

            Next

            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Total").Hidden = False

            .Columns("Articulo").Width = 100
            .Columns("Descripcion").Width = 300
            .Columns("Unidades").Width = 80
            .Columns("Precio").Width = 80
            .Columns("Dto1").Width = 60
            .Columns("Dto2").Width = 60
            .Columns("Total").Width = 100

            .Columns("Articulo").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Descripcion").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Unidades").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Precio").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Dto1").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Dto2").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)
            .Columns("Total").Header.Appearance.ForeColor = Color.FromArgb(192, 0, 0)

            .Columns("Articulo").Header.Caption = Traduc(407)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Unidades").Header.Caption = Traduc(3612)
            ' Dto1, Dto2 and Total get no caption here and keep the caption the grid already gives
            ' them.
            .Columns("Precio").Header.Caption = Traduc(1565)

            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Precio").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Dto1").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Dto1").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Dto2").MaskInput = "{LOC}{double:-10." & zDecimales.Porcentaje & "}"
            .Columns("Dto2").CellAppearance.TextHAlign = HAlign.Right

            ' Line totals use PrecioParaTotal decimals, which can differ from the unit price's
            ' Precio decimals.
            .Columns("Total").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
            .Columns("Total").CellAppearance.TextHAlign = HAlign.Right

        End With

        ' Colours all line-row text in band 1 with the same red as the band's headers.
        Me.OrdersGrid.DisplayLayout.Bands(1).Override.RowAppearance.ForeColor = Color.FromArgb(192, 0, 0)

    End Sub

End Class
