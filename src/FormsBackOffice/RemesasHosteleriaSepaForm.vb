' Prepares the SEPA remittance form before use. It points two lookup buttons at their target
' fields, source tables and column lists, and makes the emitted flag read-only. It then shapes the
' lines grid: a four-entry list of translated receipt states is attached to Estado_Recibo in both
' bands. Band 0 shows only a chosen set of columns, with set widths, captions and order, and band
' 1 hides all of its columns. Columns are looked up by key, so the grid must already be bound with
' at least two bands, and band 0 must hold every named column, before Configura_Form runs.
Imports System.IO
Imports Traducs.Traducs

Partial Public Class RemesasHosteleriaSepaForm

    Private Ult_Registro As Infragistics.Win.UltraWinGrid.UltraGridRow

    Private F1 As StreamReader

#Region "Declaraciones"

    Const NumItems_To_Page As Integer = 45
#End Region

#Region "Eventos del Formulario"
    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' Configura los valores por defecto de los distintos controles del formulario.
    ''' </summary>
    ''' <remarks></remarks>
    ''' ------------------------------------------------------------------------------
    Private Sub Configura_Form()

        ' The remittance-number lookup is linked to the Num_Remesa control and queries
        ' Remesas_Cabecera_SEPA. It lists nine comma-separated columns, from the remittance number
        ' through the emission data to the total.
        CodigoBuscar.Cfg01_ControlEnlace = Num_Remesa
        CodigoBuscar.Cfg02_TablaSQL = "Remesas_Cabecera_SEPA"
        CodigoBuscar.Cfg03_ColumnasSQL = "Num_Remesa,Medio_Cobro,Desc_Medio_Cobro,Fecha_Y_Hora_Confeccion,Fecha_Cargo,Nombre_Fichero,Remesa_Emitida,Fecha_Y_Hora_Emision,Total_Remesa"

        ' The payment-method lookup fills Medio_Cobro from Config_RemesasHos, showing only the
        ' code and presenter name.
        MedioBuscarButton.Cfg01_ControlEnlace = Medio_Cobro
        MedioBuscarButton.Cfg02_TablaSQL = "Config_RemesasHos"
        MedioBuscarButton.Cfg03_ColumnasSQL = "Codigo,Nombre_Presentador"

        ' The emitted flag is locked here, so the user cannot toggle it by hand in this form.
        Remesa_Emitida.BloquearEdicion = True

        'Configuramos el Grid
        GridRemesas_Lineas.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        ' Free sizing lets each column be resized on its own, which matters with widths ranging
        ' from 60 to 400 below.
        GridRemesas_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free

        'Utiliza la combo para cada registro en la lista
        With GridRemesas_Lineas.DisplayLayout
            ' The stored values are the integers 1 to 4, and each shows the text returned by
            ' Traduc for its own key. DisplayText shows that text rather than the number, so a
            ' cell holding 3 appears as the third translated label.
            .ValueLists.Add("Lista1")
            .ValueLists("Lista1").ValueListItems.Add(1, Traduc(14896))
            .ValueLists("Lista1").ValueListItems.Add(2, Traduc(14897))
            .ValueLists("Lista1").ValueListItems.Add(3, Traduc(14898))
            .ValueLists("Lista1").ValueListItems.Add(4, Traduc(14899))
            .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText

            ' Each band is checked with Exists before binding, so a band without Estado_Recibo is
            ' skipped rather than failing. DropDownValidate then holds the cell to the four list
            ' entries.
            If .Bands(0).Columns.Exists("Estado_Recibo") Then
                .Bands(0).Columns("Estado_Recibo").ValueList = .ValueLists("Lista1")
                .Bands(0).Columns("Estado_Recibo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
            End If
            ' The same list object is shared with band 1, so both bands offer identical state
            ' choices.
            If .Bands(1).Columns.Exists("Estado_Recibo") Then
                .Bands(1).Columns("Estado_Recibo").ValueList = .ValueLists("Lista1")
                .Bands(1).Columns("Estado_Recibo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownValidate
            End If

        End With

        With GridRemesas_Lineas.DisplayLayout.Bands(0)

            ' Every column is hidden first, so any column in the data source that is not named
            ' below stays out of view, whatever the source adds.
            For fila As Integer = 0 To .Columns.Count - 1
                .Columns(fila).Hidden = True
            Next

            ' These 25 columns are the only ones band 0 displays. Unlike the Exists checks above,
            ' these lookups assume each key is present in the band.
            .Columns("Num_Serie").Hidden = False
            .Columns("Num_Recibo").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Fecha_Vto").Hidden = False
            .Columns("Cta_IBAN").Hidden = False
            .Columns("Cta_Cliente").Hidden = False
            .Columns("Cta_IBAN_Anterior").Hidden = False
            .Columns("Cta_Cliente_Anterior").Hidden = False
            .Columns("Notificar_Cambio_Cta").Hidden = False
            .Columns("Nombre_Banco").Hidden = False
            .Columns("BIC").Hidden = False
            .Columns("Notificar_Cambio_Banco").Hidden = False
            .Columns("Ref_Mandato").Hidden = False
            .Columns("Fecha_Mandato").Hidden = False
            .Columns("Notificar_Cambio_Mandato").Hidden = False
            .Columns("Concepto_Recibo").Hidden = False
            .Columns("Direccion_Cliente").Hidden = False
            .Columns("CP_Cliente").Hidden = False
            .Columns("Poblacion_Cliente").Hidden = False
            .Columns("Estado_Recibo").Hidden = False
            .Columns("Codigo_Pais").Hidden = False

            ' Widths are in pixels. Wide columns go to the long text fields: concept 400, mandate
            ' reference, address 300 and client name 280.
            .Columns("Num_Serie").Width = 70
            .Columns("Num_Recibo").Width = 70
            .Columns("Num_Factura").Width = 70
            .Columns("Fecha_Factura").Width = 90
            .Columns("Codigo_Cliente").Width = 60
            .Columns("Nombre_Cliente").Width = 280
            .Columns("Importe").Width = 80
            .Columns("Fecha_Vto").Width = 90
            .Columns("Cta_IBAN").Width = 60
            .Columns("Cta_Cliente").Width = 150
            .Columns("Cta_IBAN_Anterior").Width = 60
            .Columns("Cta_Cliente_Anterior").Width = 150
            .Columns("Notificar_Cambio_Cta").Width = 80
            .Columns("Nombre_Banco").Width = 250
            .Columns("BIC").Width = 100
            .Columns("Notificar_Cambio_Banco").Width = 100
            .Columns("Ref_Mandato").Width = 300
            .Columns("Fecha_Mandato").Width = 90
            .Columns("Notificar_Cambio_Mandato").Width = 100
            .Columns("Concepto_Recibo").Width = 400
            .Columns("Direccion_Cliente").Width = 300
            .Columns("CP_Cliente").Width = 80
            .Columns("Poblacion_Cliente").Width = 180
            .Columns("Estado_Recibo").Width = 150
            .Columns("Codigo_Pais").Width = 80

            'Cambiamos la cabecera de algunas columnas
            .Columns("Num_Serie").Header.Caption = Traduc(39)
            ' Captions come from Traduc by numeric key, so header text follows the active
            ' language.
            .Columns("Num_Recibo").Header.Caption = Traduc(4104)
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(4105)
            .Columns("Codigo_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4043)
            .Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Fecha_Vto").Header.Caption = Traduc(4040)
            ' IBAN, IBAN Ant. and BIC are set as literal captions, so they show the same text in
            ' every language.
            .Columns("Cta_IBAN").Header.Caption = "IBAN"
            .Columns("Cta_Cliente").Header.Caption = Traduc(4107)
            .Columns("Cta_IBAN_Anterior").Header.Caption = "IBAN Ant."
            .Columns("Cta_Cliente_Anterior").Header.Caption = Traduc(14957)
            .Columns("Notificar_Cambio_Cta").Header.Caption = Traduc(14958)
            .Columns("Nombre_Banco").Header.Caption = Traduc(4108)
            .Columns("BIC").Header.Caption = "BIC"
            .Columns("Notificar_Cambio_Banco").Header.Caption = Traduc(14959)
            .Columns("Ref_Mandato").Header.Caption = Traduc(14914)
            .Columns("Fecha_Mandato").Header.Caption = Traduc(14960)
            .Columns("Notificar_Cambio_Mandato").Header.Caption = Traduc(14961)
            .Columns("Concepto_Recibo").Header.Caption = Traduc(14962)
            .Columns("Direccion_Cliente").Header.Caption = Traduc(4116)
            .Columns("CP_Cliente").Header.Caption = Traduc(4118)
            .Columns("Poblacion_Cliente").Header.Caption = Traduc(4120)
            .Columns("Estado_Recibo").Header.Caption = Traduc(14963)
            .Columns("Codigo_Pais").Header.Caption = Traduc(193)

            ' Visible order differs from the order in which columns were listed above. Num_Factura
            ' takes position 1 ahead of Num_Recibo at 2, and Estado_Recibo is moved to 8, right
            ' after the due date, so the state sits beside the amount and date.
            .Columns("Num_Serie").Header.VisiblePosition = 0
            .Columns("Num_Factura").Header.VisiblePosition = 1
            .Columns("Num_Recibo").Header.VisiblePosition = 2
            .Columns("Fecha_Factura").Header.VisiblePosition = 3
            .Columns("Codigo_Cliente").Header.VisiblePosition = 4
            .Columns("Nombre_Cliente").Header.VisiblePosition = 5
            .Columns("Importe").Header.VisiblePosition = 6
            .Columns("Fecha_Vto").Header.VisiblePosition = 7
            .Columns("Estado_Recibo").Header.VisiblePosition = 8
            .Columns("Cta_IBAN").Header.VisiblePosition = 9
            .Columns("Cta_Cliente").Header.VisiblePosition = 10
            .Columns("Cta_IBAN_Anterior").Header.VisiblePosition = 11
            .Columns("Cta_Cliente_Anterior").Header.VisiblePosition = 12
            .Columns("Notificar_Cambio_Cta").Header.VisiblePosition = 13
            .Columns("Nombre_Banco").Header.VisiblePosition = 14
            .Columns("BIC").Header.VisiblePosition = 15
            .Columns("Notificar_Cambio_Banco").Header.VisiblePosition = 16
            .Columns("Ref_Mandato").Header.VisiblePosition = 17
            .Columns("Fecha_Mandato").Header.VisiblePosition = 18
            .Columns("Notificar_Cambio_Mandato").Header.VisiblePosition = 19
            .Columns("Concepto_Recibo").Header.VisiblePosition = 20
            .Columns("Direccion_Cliente").Header.VisiblePosition = 21
            .Columns("CP_Cliente").Header.VisiblePosition = 22
            .Columns("Poblacion_Cliente").Header.VisiblePosition = 23
            .Columns("Codigo_Pais").Header.VisiblePosition = 24

            ' Only the due-date column is right-aligned. Other columns keep the grid's default
            ' alignment.
            .Columns("Fecha_Vto").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        ' Band 1 shows no columns, since every one is hidden with no exceptions. Together with the
        ' expansion indicator being set to Never, child rows are neither offered nor readable in
        ' this grid.
        With GridRemesas_Lineas.DisplayLayout.Bands(1)

            For fila As Integer = 0 To .Columns.Count - 1
                .Columns(fila).Hidden = True
            Next

        End With

    End Sub


#End Region

End Class
