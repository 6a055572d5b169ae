' Sets up the editable collections grid. It hides every column and then shows a fixed set. It
' registers edit rules for each shown column with ObjetoFoco. It then sets translated captions,
' the amount mask, alignment, widths and display order. When the reference module is enabled, the
' Referencia column joins each step and the layout changes around it. Both ObjetoFoco and the
' grid's columns must exist before PonerRestricciones runs, because every step looks columns up by
' name.
Imports CapaUtil

Partial Public Class CollectionsManagementForm

#Region "Declaraciones"
    ''' <summary>
    ''' Focus and restriction helper shared by the form. It is declared WithEvents so its events can
    ''' be handled elsewhere in the partial class. It is not created here, so it must be assigned
    ''' before PonerRestricciones or the first AddGrid call fails.
    ''' </summary>
    Private WithEvents ObjetoFoco As CapaUtil.zClsFoco
#End Region

    Private Sub PonerRestricciones()
        Dim Restriccion_Grid As New zClsRestriccion(zModTipos.TipoRes.GridEditable)
        Restriccion_Grid.GridPermitirModificarLineas = True
        ' Importe keeps this rule with ColumnaEditable set to False, so amounts are shown but not
        ' editable even though the grid allows line changes.
        Dim Restriccion_Importe As New zClsRestriccion(zModTipos.TipoRes.Precio)
        Restriccion_Importe.ColumnaEditable = False
        Dim Restriccion_Fecha As New zClsRestriccion(zModTipos.TipoRes.FechaCorta)
        ' Fecha_Pago uses this restriction, so its default value is the minimum date supplied by
        ' zSQL.
        Restriccion_Fecha.ValorPorDefecto = zSQL.FechaMinima()
        ' Medio_De_Cobro gets a search button that looks in the MedioDeCobros table and returns
        ' Codigo and Descripcion.
        Dim Rest_CodigoMedio As New zClsRestriccion(zModTipos.TipoRes.Ninguna)
        Rest_CodigoMedio.ColumnaBotonBusqueda = True
        Rest_CodigoMedio.SQL_Tabla = "MedioDeCobros"
        Rest_CodigoMedio.SQL_Columnas = "Codigo,Descripcion"
        Rest_CodigoMedio.ColumnaBotonBusqueda = True

        ObjetoFoco.AddGrid(Grid, zModTipos.TipoRes.GridEditable, Restriccion_Grid)
        With Grid.DisplayLayout.Bands(0)
            Dim i As Int32

            ' Hiding everything first means any column in the data source that is not named below
            ' stays hidden.
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next i
            .Columns("Serie").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Medio_De_Cobro").Hidden = False
            .Columns("Desc_MedioCobro").Hidden = False
            .Columns("Fecha_Pago").Hidden = False
            .Columns("Seleccion").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Fiscal").Hidden = False
            If ReferenceSettingsRoot.ReferenceOptions.ReferenceModuleEnabled Then
                .Columns("Referencia").Hidden = False
            End If
        End With

        ' Each shown column is registered in the same order it was unhidden. Nothing as the
        ' restriction means only the base type applies. Seleccion is the only column passed False
        ' as the fourth argument instead of Nothing.
        ObjetoFoco.AddGridR(Grid, "Serie", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ObjetoFoco.AddGridR(Grid, "Num_Factura", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ObjetoFoco.AddGridR(Grid, "Fecha", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ObjetoFoco.AddGridR(Grid, "Importe", zModTipos.TipoRes.Numerico9, Nothing, Restriccion_Importe)
        ObjetoFoco.AddGridR(Grid, "Medio_De_Cobro", zModTipos.TipoRes.Numerico9, Nothing, Rest_CodigoMedio)
        ObjetoFoco.AddGridR(Grid, "Desc_MedioCobro", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ObjetoFoco.AddGridR(Grid, "Fecha_Pago", zModTipos.TipoRes.Numerico9, Nothing, Restriccion_Fecha)
        ObjetoFoco.AddGridR(Grid, "Seleccion", zModTipos.TipoRes.Numerico9, False, Nothing)
        ObjetoFoco.AddGridR(Grid, "Codigo_Cliente", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ObjetoFoco.AddGridR(Grid, "Nombre_Fiscal", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        If ReferenceSettingsRoot.ReferenceOptions.ReferenceModuleEnabled Then
            ObjetoFoco.AddGridR(Grid, "Referencia", zModTipos.TipoRes.Numerico9, Nothing, Nothing)
        End If

        ' This runs only after every column has been registered, so the filters cover the complete
        ' set, including Referencia when it is enabled.
        ObjetoFoco.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        With Grid.DisplayLayout.Bands(0)
            ' Captions come from the translation table by numeric id. Serie and Importe are among
            ' them, while Referencia keeps its default header.
            .Columns("Num_Factura").Header.Caption = Traducs.Traducs.Traduc(387)
            .Columns("Medio_De_Cobro").Header.Caption = Traducs.Traducs.Traduc(3673)
            .Columns("Desc_MedioCobro").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Fecha_Pago").Header.Caption = Traducs.Traducs.Traduc(602)
            .Columns("Seleccion").Header.Caption = Traducs.Traducs.Traduc(3674)
            .Columns("Fecha").Header.Caption = Traducs.Traducs.Traduc(1071)
            .Columns("Codigo_Cliente").Header.Caption = Traducs.Traducs.Traduc(1038)
            .Columns("Nombre_Fiscal").Header.Caption = Traducs.Traducs.Traduc(3012)
            .Columns("Importe").Header.Caption = Traducs.Traducs.Traduc(3370)
            .Columns("Serie").Header.Caption = Traducs.Traducs.Traduc(3778)


            ' This mask accepts a locale-formatted signed number with up to ten integer digits.
            ' The decimal count comes from zDecimales.PrecioParaTotal; a value of 2, for example,
            ' gives "{LOC}{double:-10.2}".
            .Columns("Importe").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
            .Columns("Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Medio_De_Cobro").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            ' With Referencia shown, Desc_MedioCobro narrows from 180 to 150 and Nombre_Fiscal
            ' from 250 to 200. The 30 plus 50 saved equals the 80 given to Referencia, so the
            ' total width stays the same.
            If ReferenceSettingsRoot.ReferenceOptions.ReferenceModuleEnabled Then
                .Columns("Serie").Width = 50
                .Columns("Num_Factura").Width = 50
                .Columns("Fecha").Width = 80
                .Columns("Importe").Width = 70
                .Columns("Medio_De_Cobro").Width = 60
                .Columns("Desc_MedioCobro").Width = 150
                .Columns("Fecha_Pago").Width = 90
                .Columns("Seleccion").Width = 50
                .Columns("Codigo_Cliente").Width = 50
                .Columns("Nombre_Fiscal").Width = 200
                .Columns("Referencia").Width = 80


            Else
                .Columns("Serie").Width = 50
                .Columns("Num_Factura").Width = 50
                .Columns("Fecha").Width = 80
                .Columns("Importe").Width = 70
                .Columns("Medio_De_Cobro").Width = 60
                .Columns("Desc_MedioCobro").Width = 180
                .Columns("Fecha_Pago").Width = 90
                .Columns("Seleccion").Width = 50
                .Columns("Codigo_Cliente").Width = 50
                .Columns("Nombre_Fiscal").Width = 250
            End If
            ' The display order puts client code and name right after the invoice number, ahead of
            ' date and amount, whatever order the data source uses.
            .Columns("Serie").Header.VisiblePosition = 0
            .Columns("Num_Factura").Header.VisiblePosition = 1
            .Columns("Codigo_Cliente").Header.VisiblePosition = 2
            .Columns("Nombre_Fiscal").Header.VisiblePosition = 3
            .Columns("Fecha").Header.VisiblePosition = 4
            .Columns("Importe").Header.VisiblePosition = 5
            .Columns("Medio_De_Cobro").Header.VisiblePosition = 6
            .Columns("Desc_MedioCobro").Header.VisiblePosition = 7
            .Columns("Fecha_Pago").Header.VisiblePosition = 8
            ' Seleccion always ends up last: position 10 after Referencia at 9 when the module is
            ' on, otherwise position 9.
            If ReferenceSettingsRoot.ReferenceOptions.ReferenceModuleEnabled Then
                .Columns("Referencia").Header.VisiblePosition = 9
                .Columns("Seleccion").Header.VisiblePosition = 10
            Else
                .Columns("Seleccion").Header.VisiblePosition = 9
            End If


        End With


    End Sub


End Class
