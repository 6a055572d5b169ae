' Sets up the three hierarchical grids of the form (ltsCab, ltsAlb and ltsDoc) so each shows only
' a chosen set of columns, with translated captions, fixed widths and numeric masks, and accepts
' no edits. The method works through the bands one at a time and always in the same order: it
' hides every column, shows the wanted ones again, sets their captions through Traduc and their
' widths, then applies masks and right alignment to the numeric columns, and finally locks the
' band through its Override. Child bands that should not appear are hidden whole. Bands and
' columns are looked up by key, so the grids must already be bound to data that exposes these
' names. Decimal places come from zDecimales in CapaUtil, so the masks follow whatever precision
' it holds when the method runs.
Imports CapaUtil
Imports Traducs
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Class DocumentBrowserForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Call this once the three grids are bound. Every property is set to an absolute value and
    ''' every column is hidden and shown again each time, so running it a second time gives the same
    ''' layout.
    ''' </summary>
    Private Sub ConfigureGridBands()
    '*********************************************************************************************
    '
    '   SE OCULTAN LAS COLUMNAS QUE NO ESTAN VISIBLES DE LOS GRIDS DE FACTURAS, ALBARANES Y DOCUMENTOS.
    '   SE FORMATEA LAS QUE ACEPTAN DECIMALES.
    '   SE ALINEAN LAS QUE ACEPTAN DECIMALES A LA DERECHA 
    '   SE TRADUCEN LOS TITULOS DE LAS COLUMNAS
    '
    ' *********************************************************************************************
        Dim lLaCol As Integer

        'OCULTAR LAS COLUMNAS QUE NO ESTAN VISIBLES.
        For lLaCol = 0 To Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Cabecera").Columns.Count - 1
            ' Hiding every column first means any column the data source adds later stays out of
            ' view. The showing steps below must come after this loop, because swapping the order
            ' would leave the band with no visible columns. If the band has no columns, the bound
            ' is -1 and the loop body never runs.
            Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Cabecera").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Cabecera")
            'HACER VISIBLES  LAS COLUMNAS QUE DESEAMOS Y DARLES ANCHOS 
            .Columns("Serie").Hidden = False
            ' Only these four header columns are shown again. Every other column of the invoice
            ' header band stays hidden from the loop above.
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Total_Factura").Hidden = False
            'TRADUCIMOS CABECERAS A COLUMNAS QUE SON VISIBLES 
            .Columns("Serie").Header.Caption = Traduc(3778)
            ' Captions come from Traduc by numeric key, so a key reused in another grid gives the
            ' same header text there. Keys 3369 and 3777 are reused below for the date and total
            ' columns of every header band.
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(3369)
            .Columns("Total_Factura").Header.Caption = Traduc(3777)

            'ANCHOS DE COLUMNAS
            .Columns("Serie").Width = 110
            ' The header widths add up to 110 + 110 + 110 + 200 = 530, the same total used for the
            ' delivery-note header band in ltsAlb.
            .Columns("Num_Factura").Width = 110
            .Columns("Fecha_Factura").Width = 110
            .Columns("Total_Factura").Width = 200
            'FORMATEAR COLUMNAS ACEPTAN DECIMALES
            '*******************************************************
            'FORMATEAR A CON DOS DECIMALES TOTAL FACTURA
            .Columns("Total_Factura").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            'ALINEAR A LA DERECHA COLUMNAS QUE ACEPTAN DECIMALES
            .Columns("Total_Factura").CellAppearance.TextHAlign = HAlign.Right
        End With
        'No Permitir el AddNew en la Banda
        With Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Cabecera").Override
            ' Together these three flags make the band read-only: there is no add-new row, no row
            ' deletion and no cell editing. An Override applies to its own band only, so each band
            ' below is locked separately.
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
        End With

        ' This child band of the invoice header is hidden whole, which leaves the lines relation
        ' as the visible child of each invoice row.
        Me.ltsCab.DisplayLayout.Bands("FK_Facturasventa_Vto_Facturasventa_Cabecera").Hidden = True
        ' The band is shown explicitly rather than left in whatever state the layout already had.
        Me.ltsCab.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Hidden = False

        For lLaCol = 0 To Me.ltsCab.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Columns.Count - 1
            Me.ltsCab.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsCab.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera")
            .Columns("Serie_Albaran").Hidden = False
            .Columns("Num_Albaran").Hidden = False
            .Columns("Fecha_Albaran").Hidden = False
            .Columns("Total").Hidden = False

            'Cabeceras de las columnas visibles.
            .Columns("Serie_Albaran").Header.Caption = Traduc(3790)
            ' These captions use keys of their own (3790 to 3793), so this child band's headers
            ' are set independently of the parent band's Serie and Total captions.
            .Columns("Num_Albaran").Header.Caption = Traduc(3791)
            .Columns("Fecha_Albaran").Header.Caption = Traduc(3792)
            .Columns("Total").Header.Caption = Traduc(3793)

            .Columns("Serie_Albaran").Width = 110
            .Columns("Num_Albaran").Width = 110
            .Columns("Fecha_Albaran").Width = 110
            ' All four child columns are 110 wide, 440 in total. That is narrower than the
            ' parent's 530 because Total here gets 110 instead of 200.
            .Columns("Total").Width = 110

            ' {LOC} makes the mask use the current culture's separators, and double:-10.N allows a
            ' sign, up to ten integer digits and N decimals. For instance, with zDecimales.Precio
            ' at 2 the mask reads {LOC}{double:-10.2}. Total_Factura in the parent band uses the
            ' same mask.
            .Columns("Total").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Total").CellAppearance.TextHAlign = HAlign.Right
        End With

        'no Permitir el AddNew en la Banda
        With Me.ltsCab.DisplayLayout.Bands("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera").Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
        End With

        ' These three descendant bands are hidden whole, while the view band on the next line
        ' stays visible. The invoice lines therefore show their detail through VistaLineasFactura
        ' alone.
        Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_FacturasVentaLineasDetalle").Hidden = True
        Me.ltsCab.DisplayLayout.Bands("FacturasventalineasDetalle_AlbaranesVentaSublineasTyCImpresionAux").Hidden = True
        Me.ltsCab.DisplayLayout.Bands("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux").Hidden = True
        Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Hidden = False

        For lLaCol = 0 To Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Columns.Count - 1
            ' As above, the view band is cleared of visible columns before the seven columns below
            ' are shown again.
            Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura")
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Total").Hidden = False

            'Cabeceras de las columnas visibles.
            .Columns("Articulo").Header.Caption = Traduc(3592)
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            .Columns("Unidades").Header.Caption = Traduc(3529)
            .Columns("Precio").Header.Caption = Traduc(3530)
            .Columns("Dto1").Header.Caption = Traduc(3795)
            .Columns("Dto2").Header.Caption = Traduc(3796)
            .Columns("Total").Header.Caption = Traduc(3777)

            'Anchos de las columnas visibles
            .Columns("Articulo").Width = 110
            ' The line widths add up to 110 + 300 + 70 + 90 × 4 = 840. Descripcion takes the most
            ' room.
            .Columns("Descripcion").Width = 300
            .Columns("Unidades").Width = 70
            .Columns("Precio").Width = 90
            .Columns("Dto1").Width = 90
            .Columns("Dto2").Width = 90
            .Columns("Total").Width = 90

            'maquetar las columnas visibles
            .Columns("Unidades").MaskInput = ("{LOC}{double:-10." & zDecimales.Uds & "}")
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Precio").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Precio").CellAppearance.TextHAlign = HAlign.Right

            ' The discount masks allow only five integer digits and take zDecimales.Porcentaje
            ' decimals. With 2 decimals, for instance, the widest value is 99999.99.
            .Columns("Dto1").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto1").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Dto2").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto2").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Total").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Total").CellAppearance.TextHAlign = HAlign.Right
        End With
        'no Permitir el AddNew en la Banda
        With Me.ltsCab.DisplayLayout.Bands("FacturasVenta_Lineas_VistaLineasFactura").Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
            ' With CheckOnExpand, every row first shows an expansion indicator, and the grid
            ' removes it when an expanded row turns out to have no child rows.
            .ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
        End With

        'OCULTAR BANDAS SUBLINEAS
        Me.ltsCab.DisplayLayout.Bands("VistaLineasFactura_VistaSubLineasFactura").Hidden = True

        'OCULTAMOS LAS COLUMNAS DE LA BANDA DE ALBARANES QUE NO VAMOS A UTILIZAR
        For lLaCol = 0 To Me.ltsAlb.DisplayLayout.Bands("AlbaranesVenta_Cabecera").Columns.Count - 1
            ' ltsAlb follows the same pattern as ltsCab: hide all, show the chosen columns,
            ' caption them, size them, mask them, then lock the band.
            Me.ltsAlb.DisplayLayout.Bands("AlbaranesVenta_Cabecera").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsAlb.DisplayLayout.Bands("AlbaranesVenta_Cabecera")
            .Columns("Serie").Hidden = False
            .Columns("Num_Albaran").Hidden = False
            .Columns("Fecha_Albaran").Hidden = False
            .Columns("Total_Albaran").Hidden = False
            'TRADUCIMOS CABECERAS A COLUMNAS QUE SON VISIBLES 
            .Columns("Serie").Header.Caption = Traduc(3778)
            .Columns("Num_Albaran").Header.Caption = Traduc(3797)
            .Columns("Fecha_Albaran").Header.Caption = Traduc(3369)
            .Columns("Total_Albaran").Header.Caption = Traduc(3777)
            'ANCHOS DE COLUMNAS
            .Columns("Serie").Width = 110
            .Columns("Num_Albaran").Width = 110
            .Columns("Fecha_Albaran").Width = 110
            ' The widths match the invoice header, 530 in total, so the two grids line up when
            ' shown side by side with the same column set.
            .Columns("Total_Albaran").Width = 200
            'FORMATEAR COLUMNAS ACEPTAN DECIMALES
            '*******************************************************
            'FORMATEAR TOTAL ALBARAN
            .Columns("Total_Albaran").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            'ALINEAR A LA DERECHA COLUMNAS QUE ACEPTAN DECIMALES
            .Columns("Total_Albaran").CellAppearance.TextHAlign = HAlign.Right
        End With
        'No Permitir el AddNew en la Banda
        With Me.ltsAlb.DisplayLayout.Bands("AlbaranesVenta_Cabecera").Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
        End With

        'POR SEGURIDAD OCULTAMOS TODAS LAS COLUMNAS DE LA BANDA
        For lLaCol = 0 To Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera").Columns.Count - 1
            ' As in the other bands, every column is hidden before the seven line columns are
            ' shown again, so any column not listed below stays out of view.
            Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Total").Hidden = False

            'TRADUCIMOS CABECERAS A COLUMNAS QUE SON VISIBLES 
            .Columns("Articulo").Header.Caption = Traduc(3592)
            ' The caption keys repeat those of the invoice lines view, so both grids show
            ' identical headers for the same data.
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            .Columns("Unidades").Header.Caption = Traduc(3529)
            .Columns("Precio").Header.Caption = Traduc(3530)
            .Columns("Dto1").Header.Caption = Traduc(3795)
            .Columns("Dto2").Header.Caption = Traduc(3796)
            .Columns("Total").Header.Caption = Traduc(3777)

            'ANCHOS DE COLUMNAS VISIBLES
            .Columns("Articulo").Width = 110
            .Columns("Descripcion").Width = 300
            .Columns("Unidades").Width = 70
            .Columns("Precio").Width = 90
            ' Here the discount columns are 70 wide instead of 90, so these lines add up to 110 +
            ' 300 + 70 + 90 + 70 + 70 + 90 = 800.
            .Columns("Dto1").Width = 70
            .Columns("Dto2").Width = 70
            .Columns("Total").Width = 90

            'maquetar las columnas visibles
            .Columns("Unidades").MaskInput = ("{LOC}{double:-10." & zDecimales.Uds & "}")
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Precio").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Precio").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Dto1").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto1").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Dto2").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto2").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Total").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Total").CellAppearance.TextHAlign = HAlign.Right
        End With
        'No Permitir el AddNew en la Banda
        With Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera").Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
        End With
        ' This is set outside the With block above, but it has the same effect as the
        ' ExpansionIndicator lines in the other line bands.
        Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera").Override.ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
        'OCULTAR BANDAS SUBLINEAS
        Me.ltsAlb.DisplayLayout.Bands("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas").Hidden = True

        'OCULTAMOS LAS COLUMNAS DE LA BANDA DE DOCUMENTOS QUE NO VAMOS A UTILIZAR
        For lLaCol = 0 To Me.ltsDoc.DisplayLayout.Bands("Documentos_Cabecera").Columns.Count - 1
            ' The third grid, ltsDoc, goes through the same steps, starting with its header band.
            Me.ltsDoc.DisplayLayout.Bands("Documentos_Cabecera").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsDoc.DisplayLayout.Bands("Documentos_Cabecera")
            .Columns("Numero_Documento").Hidden = False
            .Columns("Fecha").Hidden = False
            ' Only three header columns are shown here. Unlike the other two header bands, this
            ' one has no series column.
            .Columns("Total_Documento").Hidden = False

            'TRADUCIMOS CABECERAS A COLUMNAS QUE SON VISIBLES 
            .Columns("Numero_Documento").Header.Caption = Traduc(5032)
            .Columns("Fecha").Header.Caption = Traduc(3369)
            .Columns("Total_Documento").Header.Caption = Traduc(3777)

            'ANCHOS DE COLUMNAS
            .Columns("Numero_Documento").Width = 150
            ' The header widths add up to 150 + 110 + 200 = 460, with the document number wider
            ' than the 110 used for the numbers elsewhere.
            .Columns("Fecha").Width = 110
            .Columns("Total_Documento").Width = 200

            'FORMATEAR COLUMNAS ACEPTAN DECIMALES
            '*******************************************************
            'FORMATEAR TOTAL DOCUMENTO
            .Columns("Total_Documento").MaskInput = ("{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}")
            'ALINEAR A LA DERECHA COLUMNAS QUE ACEPTAN DECIMALES
            .Columns("Total_Documento").CellAppearance.TextHAlign = HAlign.Right

        End With
        'No Permitir el AddNew en la Banda
        With Me.ltsDoc.DisplayLayout.Bands("Documentos_Cabecera").Override
            ' The header band is locked like the other headers. The Total_Documento mask above
            ' uses the fully qualified CapaUtil.zDecimales, which is the same member the
            ' unqualified name reaches through the Imports.
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
        End With

        For lLaCol = 0 To Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Lineas_Documentos_Cabecera1").Columns.Count - 1
            ' All columns of the document lines band are hidden before the seven below are shown
            ' again.
            Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Lineas_Documentos_Cabecera1").Columns(lLaCol).Hidden = True
        Next

        With Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Lineas_Documentos_Cabecera1")
            ' PLU takes the caption key 3592, which the other line bands give to Articulo, so this
            ' column shares its header text with those.
            .Columns("PLU").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto1_Importe").Hidden = False
            .Columns("Dto2_Importe").Hidden = False
            .Columns("Total_Con_Rec_Dto").Hidden = False

            'Cabeceras de las columnas visibles.
            .Columns("PLU").Header.Caption = Traduc(3592)
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            .Columns("Unidades").Header.Caption = Traduc(3529)
            .Columns("Precio").Header.Caption = Traduc(3530)
            ' The two _Importe columns get the same captions as Dto1 and Dto2 in the other grids.
            ' Their masks below also follow the Dto columns: five integer digits and
            ' zDecimales.Porcentaje decimals.
            .Columns("Dto1_Importe").Header.Caption = Traduc(3795)
            .Columns("Dto2_Importe").Header.Caption = Traduc(3796)
            .Columns("Total_Con_Rec_Dto").Header.Caption = Traduc(3777)

            'Anchos de las columnas visibles
            .Columns("PLU").Width = 110
            .Columns("Descripcion").Width = 300
            .Columns("Unidades").Width = 70
            .Columns("Precio").Width = 90
            ' Dto1_Importe is 50 wide and Dto2_Importe is 70, so the line widths add up to 110 +
            ' 300 + 70 + 90 + 50 + 70 + 90 = 780.
            .Columns("Dto1_Importe").Width = 50
            .Columns("Dto2_Importe").Width = 70
            .Columns("Total_Con_Rec_Dto").Width = 90

            'maquetar las columnas visibles
            .Columns("Unidades").MaskInput = ("{LOC}{double:-10." & zDecimales.Uds & "}")
            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Precio").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Precio").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Dto1_Importe").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto1_Importe").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Dto2_Importe").MaskInput = ("{LOC}{double:-5." & zDecimales.Porcentaje & "}")
            .Columns("Dto2_Importe").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Total_Con_Rec_Dto").MaskInput = ("{LOC}{double:-10." & zDecimales.Precio & "}")
            .Columns("Total_Con_Rec_Dto").CellAppearance.TextHAlign = HAlign.Right
        End With
        'No Permitir el AddNew en la Banda
        With Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Lineas_Documentos_Cabecera1").Override
            .AllowAddNew = AllowAddNew.No
            .AllowDelete = DefaultableBoolean.False
            .AllowUpdate = DefaultableBoolean.False
            .ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand
        End With

        ' Ten child bands of the document lines are hidden whole. Some keys differ only by a
        ' trailing 1 and are distinct bands, so each one has to be hidden on its own.
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Menus_Documentos_Lineas1").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Suplementos_Documentos_Lineas1").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("Documentos_Lineas_SubLineasAlbaran").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("Documentos_lineas_SubLineasVisuales").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Menus_Documentos_Lineas").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Fastfood_Documentos_Lineas").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Suplementos_Documentos_Lineas").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_Lineas").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_Lineas1").Hidden = True
        Me.ltsDoc.DisplayLayout.Bands("FK_Documentos_Fastfood_Documentos_Lineas1").Hidden = True

    End Sub

End Class
