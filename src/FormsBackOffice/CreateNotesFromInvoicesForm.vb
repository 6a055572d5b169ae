' Sets up a read-only, multi-level UltraGrid of sales invoices: invoice headers, then their lines,
' then a line view with item, units, price and discounts. The same steps repeat for each band.
' Every column of the band is hidden, then a few are shown again and given translated captions
' from Traduc, fixed widths and, for numbers, an input mask whose decimal count comes from
' zDecimales. Other child bands are hidden completely. Bands are looked up by relation key, so the
' grid's data source must already contain these relations before ConfigureGridLayout runs.
Imports CapaDatos_Gestion.DsFacturasGestion
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports Traducs.Traducs

Public Class CreateNotesFromInvoicesForm

    ''' <summary>
    ''' Declared WithEvents so the form can handle this object's events with Handles clauses.
    ''' </summary>
    Private WithEvents FocusManager As CapaUtil.zClsFoco
    Private InvoicesTableAdapter As CapaUtil.zTableAdapter
    Private CurrentGridRow As UltraGridRow

#Region "Métodos ajenos al mantenimiento básico estándar del formulario"

#Region "Carga de datos del formulario"

    ''' <summary>
    ''' Each band is handled the same way: hide all, reveal, caption, size, mask, lock. Hiding first
    ''' means any column not named below stays hidden, including columns that may later be added to
    ''' the data set.
    ''' </summary>
    Private Sub ConfigureGridLayout()

        ' Runs from 0 to Count - 1, so a band with no columns skips the loop.
        For i As Integer = 0 To Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Cabecera").Columns.Count - 1
            Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Cabecera").Columns(i).Hidden = True
        Next

        'Banda Resumen
        'Primero ponemos visibles los Campos que queremos que se vean en el Grid
        With Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Cabecera")
            .Columns("Serie").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Total_Factura").Hidden = False

            'Ahora ponemos las cabeceras
            .Columns("Serie").Header.Caption = Traduc(3778) 'Serie
            .Columns("Num_Factura").Header.Caption = Traduc(3789) 'Número Factura
            .Columns("Fecha_Factura").Header.Caption = Traduc(3369) 'Fecha Factura
            .Columns("Total_Factura").Header.Caption = Traduc(3777) 'Total

            'Longitud de las columnas
            .Columns("Serie").Width = 110
            .Columns("Num_Factura").Width = 110
            .Columns("Fecha_Factura").Width = 110
            .Columns("Total_Factura").Width = 200


            ' The mask is built at runtime. With zDecimales.Precio = 2 it becomes
            ' "{LOC}{double:-10.2}": a signed number with up to ten integer digits and two
            ' decimals, using the locale's separators.
            .Columns("Total_Factura").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Total_Factura").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With

        'configuración de la banda resumen
        With Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Cabecera").Override
            ' No adding, deleting or editing on the header band, so the grid only displays and
            ' navigates the data.
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        End With


        ' Of the header's two child relations, only the lines are shown. The due-date band is
        ' hidden, so expanding an invoice goes straight to its lines.
        Me.InvoicesGrid.DisplayLayout.Bands("FK_Facturasventa_Vto_Facturasventa_Cabecera").Hidden = True
        Me.InvoicesGrid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Hidden = False

        ' The lines band uses the same hide-all step before its delivery-note columns are
        ' revealed.
        For i As Integer = 0 To Me.InvoicesGrid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Columns.Count - 1
            Me.InvoicesGrid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Columns(i).Hidden = True
        Next

        'Banda de líneas
        'Primero ponemos visibles los Campos que queremos que se vean en el Grid
        With Me.InvoicesGrid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
            .Columns("Serie_Albaran").Hidden = False
            .Columns("Num_Albaran").Hidden = False
            .Columns("Fecha_Albaran").Hidden = False
            .Columns("Total").Hidden = False

            'Ahora ponemos las cabeceras
            .Columns("Serie_Albaran").Header.Caption = Traduc(3790) 'Serie_Albaran
            .Columns("Num_Albaran").Header.Caption = Traduc(3791) 'Num_Albaran
            .Columns("Fecha_Albaran").Header.Caption = Traduc(3792) 'Fecha Albaran
            .Columns("Total").Header.Caption = Traduc(3793) 'Total Albaran

            'Longitud de las columnas
            .Columns("Serie_Albaran").Width = 110
            .Columns("Num_Albaran").Width = 110
            .Columns("Fecha_Albaran").Width = 110
            .Columns("Total").Width = 110


            ' Delivery-note totals use the same price precision as the invoice total, so both
            ' levels show the same number of decimals.
            .Columns("Total").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        'configuración de la banda lineas
        With Me.InvoicesGrid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Override
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False


        End With

        'ocultamos las bandas que no queremos que se vean
        'quitamos las filas extras que salen automáticamente debajo de cada fila par
        Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_FacturasVentaLineasDetalle").Hidden = True
        ' These detail and print helper bands are hidden. FacturasVenta_Lineas_VistaLineasFactura
        ' is the only visible level under each line.
        Me.InvoicesGrid.DisplayLayout.Bands("FacturasventalineasDetalle_AlbaranesVentaSublineasTyCImpresionAux").Hidden = True
        Me.InvoicesGrid.DisplayLayout.Bands("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux").Hidden = True
        Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Hidden = False

        ' The line view is also cleared first, so only the seven columns listed below appear.
        For i As Integer = 0 To Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Columns.Count - 1
            Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Columns(i).Hidden = True
        Next

        With Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura")
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Total").Hidden = False

            'Ahora ponemos las cabeceras
            .Columns("Articulo").Header.Caption = Traduc(3592) 'Articulo
            .Columns("Descripcion").Header.Caption = Traduc(3794) 'Descripcion
            .Columns("Unidades").Header.Caption = Traduc(3529) 'Unidades 
            .Columns("Precio").Header.Caption = Traduc(3530) 'Precio
            .Columns("Dto1").Header.Caption = Traduc(3795) 'Dto 1
            .Columns("Dto2").Header.Caption = Traduc(3796) 'Dto 2
            .Columns("Total").Header.Caption = Traduc(3777) 'Total

            'Longitud de las columnas
            .Columns("Articulo").Width = 110
            .Columns("Descripcion").Width = 300
            .Columns("Unidades").Width = 70
            .Columns("Precio").Width = 90
            .Columns("Dto1").Width = 90
            .Columns("Dto2").Width = 90
            .Columns("Total").Width = 90

            ' Units take their decimal count from zDecimales.Uds, not from the price setting. So
            ' quantities and amounts can show different precision.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Discounts allow only five integer digits, with zDecimales.Porcentaje decimals. With
            ' Porcentaje = 2 the mask is "{LOC}{double:-5.2}".
            .Columns("Dto1").MaskInput = "{LOC}{double:-5." & zDecimales.Porcentaje & "}"
            .Columns("Dto1").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Dto2").MaskInput = "{LOC}{double:-5." & zDecimales.Porcentaje & "}"
            .Columns("Dto2").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Total").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        'Configuración de la banda
        With Me.InvoicesGrid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Override
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            ' CheckOnExpand shows the expand indicator on every row and looks for children only
            ' when the row is expanded. If none are found, the indicator is removed.
            .ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
        End With


        ' Hiding the sublines band keeps the line view as the deepest visible level of the grid.
        Me.InvoicesGrid.DisplayLayout.Bands("VistaLineasFactura_VistaSubLineasFactura").Hidden = True

    End Sub


#End Region

#End Region

End Class
