' Lays out an Infragistics UltraGrid that shows sales invoice headers with their due-date rows as
' a child band. Every column of each of these two bands is hidden first, and then only chosen
' columns are shown and given captions, numeric masks and widths. The other child bands for
' invoice lines and their details are hidden completely. The due-date band's headers and rows are
' drawn in dark red. The method expects every named band and column to exist in the grid's layout
' when it runs.
Imports CapaUtil
Imports CapaDatos_Gestion
Imports Traducs.Traducs


Partial Public Class CustomerAccountForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in this partial class can receive its
    ''' events.
    ''' </summary>
    Private WithEvents oFoco As CapaUtil.zClsFoco

    Private Sub SettingsLayoutEdicion()

        Dim Band As Infragistics.Win.UltraWinGrid.UltraGridBand = Grid.DisplayLayout.Bands("FacturasVenta_Cabecera")
        Dim iColumn As Integer
        Dim i As Integer

        ' Every column is hidden first, so only the columns named below are shown. Any other
        ' column in the data source stays out of view.
        For iColumn = 0 To Band.Columns.Count - 1
            Grid.DisplayLayout.Bands("FacturasVenta_Cabecera").Columns(iColumn).Hidden = True
        Next iColumn

        Band.Columns("Serie").Hidden = False
        Band.Columns("Num_Factura").Hidden = False
        Band.Columns("Fecha_Factura").Hidden = False
        Band.Columns("Total_A_Liquidar").Hidden = False
        Band.Columns("Cobros_Total_Pagado").Hidden = False
        Band.Columns("Cobros_Total_Pendiente").Hidden = False

        ' Captions come from Traduc by numeric key. Serie's caption is set last, but the order has
        ' no effect.
        Band.Columns("Num_Factura").Header.Caption = Traduc(3803)
        Band.Columns("Fecha_Factura").Header.Caption = Traduc(3804)
        Band.Columns("Total_A_Liquidar").Header.Caption = Traduc(3805)
        Band.Columns("Cobros_Total_Pagado").Header.Caption = Traduc(3806)
        Band.Columns("Cobros_Total_Pendiente").Header.Caption = Traduc(3807)
        Band.Columns("Serie").Header.Caption = Traduc(3778)


        ' With the {LOC} prefix the mask uses the current culture's separators. The minus sign
        ' allows negative values, with 10 integer digits and as many decimals as
        ' zDecimales.PrecioParaTotal. For example, if it is 2, the mask is "{LOC}{double:-10.2}".
        ' Right alignment keeps the decimals lined up.
        Band.Columns("Total_A_Liquidar").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
        Band.Columns("Total_A_Liquidar").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Band.Columns("Cobros_Total_Pagado").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
        Band.Columns("Cobros_Total_Pagado").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        Band.Columns("Cobros_Total_Pendiente").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
        Band.Columns("Cobros_Total_Pendiente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        ' Widths are in pixels.
        Band.Columns("Serie").Width = 90
        Band.Columns("Num_Factura").Width = 100
        Band.Columns("Fecha_Factura").Width = 80
        Band.Columns("Total_A_Liquidar").Width = 120
        Band.Columns("Cobros_Total_Pagado").Width = 120
        Band.Columns("Cobros_Total_Pendiente").Width = 120

        ' This only drops the local reference. The band and its settings stay in the grid's
        ' layout.
        Band = Nothing

        ' Hiding these child bands means that expanding an invoice shows only its due-date rows,
        ' not its lines or their detail bands.
        Grid.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Hidden = True
        Grid.DisplayLayout.Bands("FacturasVenta_Lineas_FacturasVentaLineasDetalle").Hidden = True
        Grid.DisplayLayout.Bands("FacturasVentaLineasDetalle_AlbaranesVentaSublineasTyCImpresionAux").Hidden = True
        Grid.DisplayLayout.Bands("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux").Hidden = True
        Grid.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Hidden = True
        Grid.DisplayLayout.Bands("VistaLineasFactura_VistaSubLineasFactura").Hidden = True


        ' The due-date band follows the same pattern: hide every column, then show a fixed set.
        Dim BandVto As Infragistics.Win.UltraWinGrid.UltraGridBand = Grid.DisplayLayout.Bands("FK_FacturasVenta_Vto_FacturasVenta_Cabecera")

        For i = 0 To BandVto.Columns.Count - 1
            BandVto.Columns(i).Hidden = True
        Next i

        BandVto.Columns("Fecha").Hidden = False
        BandVto.Columns("Importe").Hidden = False
        BandVto.Columns("Recibo").Hidden = False
        BandVto.Columns("Medio_De_Cobro").Hidden = False
        BandVto.Columns("Desc_MedioCobro").Hidden = False
        BandVto.Columns("Num_Remesa").Hidden = False
        BandVto.Columns("Pagado").Hidden = False
        BandVto.Columns("Fecha_Pago").Hidden = False


        'Traducciones

        BandVto.Columns("Medio_De_Cobro").Header.Caption = Traduc(3808)
        ' Fecha, Importe, Recibo and Pagado get no caption here, so they keep the caption the
        ' layout already has.
        BandVto.Columns("Desc_MedioCobro").Header.Caption = Traduc(3794)
        BandVto.Columns("Num_Remesa").Header.Caption = Traduc(3809)
        BandVto.Columns("Fecha_Pago").Header.Caption = Traduc(3810)

        'fin traducciones


        BandVto.Columns("Fecha").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' RGB (192, 0, 0) is dark red. It is used for these headers and, at the end, for the
        ' band's row text, which sets the due-date rows apart from the invoice headers.
        BandVto.Columns("Importe").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Recibo").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Medio_De_Cobro").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Desc_MedioCobro").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Num_Remesa").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Pagado").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        BandVto.Columns("Fecha_Pago").Header.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))


        ' Importe is the only due-date column given the same locale-aware decimal mask as the
        ' invoice totals.
        BandVto.Columns("Importe").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
        BandVto.Columns("Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right


        ' Desc_MedioCobro is much wider than the rest because it holds a description, not a code
        ' or a date.
        BandVto.Columns("Fecha").Width = 90
        BandVto.Columns("Importe").Width = 100
        BandVto.Columns("Recibo").Width = 80
        BandVto.Columns("Medio_De_Cobro").Width = 60
        BandVto.Columns("Desc_MedioCobro").Width = 260
        BandVto.Columns("Num_Remesa").Width = 70
        BandVto.Columns("Pagado").Width = 60
        BandVto.Columns("Fecha_Pago").Width = 90

        BandVto = Nothing
        ' Setting RowAppearance through the band's Override applies the dark red text to every row
        ' of the due-date band, not to single rows.
        Grid.DisplayLayout.Bands("FK_FacturasVenta_Vto_FacturasVenta_Cabecera").Override.RowAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))


    End Sub

End Class
