' Sets up the back-office screen for SEPA remittances: a header record with its receipt lines,
' shown in a two-band grid. Each handler answers one configuration event of the base form.
' ActivarTabla attaches the data object, the DataSet and the two binding sources.
' Definir_Propiedades sets up the search buttons and the grid layout. DefinirFoco registers
' controls and per-column edit restrictions. The layout and the restriction lists must name the
' same columns in each band: band 0 shows 26 columns including Apunte_Manual, band 1 the same set
' without it, and every band 1 column is registered as ColumnaNoEditable.
Imports CapaUtil
Imports Traducs.Traducs
Imports System.IO

Partial Public Class SepaBatchForm
    Inherits CapaUtil.zFormBase

    Private UltimaRow As Infragistics.Win.UltraWinGrid.UltraGridRow
    Private sr As StreamReader
    Private Const NumeroLineasPorPagina As Int32 = 45

    ''' <summary>
    ''' The screen edits the SEPA remittances with their lines (CapaDatosProcesos's SepaBatchRecord) over its DataSet.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' A new SepaBatchRecord is created each time this event is handled, so the form never
        ' reuses an earlier instance as its maintenance object.
        c.Ref_Mto = New CapaDatosProcesos.SepaBatchRecord
        c.Ref_DataSet = DsRemesasSEPA
        ' Header is registered before lines; the base form receives the sources in call order, so
        ' keep this order if more sources are added.
        c.AddBs(HeaderBindingSource)
        c.AddBs(LinesBindingSource)
    End Sub

    Private Sub Definir_Propiedades() Handles Me.cfg_ConfigurarControles
        '-------------------------------------------------------
        'Botones de busqueda
        '-------------------------------------------------------
        CodigoBuscar.Cfg01_ControlEnlace = Num_Remesa
        ' The column list is one comma-separated string queried against Remesas_Cabecera_SEPA, so
        ' every name must be a real column of that table, and the selected value is linked to
        ' Num_Remesa.
        CodigoBuscar.Cfg02_TablaSQL = "Remesas_Cabecera_SEPA"
        CodigoBuscar.Cfg03_ColumnasSQL = "Num_Remesa,Medio_Cobro,Desc_Medio_Cobro,Fecha_Y_Hora_Confeccion,Fecha_Cargo,Nombre_Fichero,Remesa_Emitida,Fecha_Y_Hora_Emision,Total_Remesa"

        'BOTON BUSCADOR DE Medio_Cobro
        PaymentSearchButton.Cfg01_ControlEnlace = Medio_Cobro
        ' Same pattern for the payment method: the button is linked to Medio_Cobro and lists
        ' Codigo and Descripcion from MedioDeCobros.
        PaymentSearchButton.Cfg02_TablaSQL = "MedioDeCobros"
        PaymentSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Remesa_Emitida.BloquearEdicion = True

        With Me.GridRemesas_Lineas.DisplayLayout
            '-------------------------------------------
            '     Crear Lista de Valores 
            '-------------------------------------------
            .ValueLists.Add("Lista1")

            ' Lista1 maps the stored values 1 to 4 onto translated texts, and
            ' DisplayTextAndDataValue shows both. A cell holding 3 shows the data value 3 together
            ' with the Traduc(14898) text, and a value outside 1 to 4 has no matching item.
            .ValueLists.Item("Lista1").ValueListItems.Add(1, Traduc(14896))
            .ValueLists.Item("Lista1").ValueListItems.Add(2, Traduc(14897))
            .ValueLists.Item("Lista1").ValueListItems.Add(3, Traduc(14898))
            .ValueLists.Item("Lista1").ValueListItems.Add(4, Traduc(14899))
            .ValueLists.Item("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayTextAndDataValue

            ' The Exists guard covers only this value-list step. The column blocks below index
            ' Estado_Recibo and every other column by name without checking, so each listed column
            ' must exist in the band.
            If .Bands(0).Columns.Exists("Estado_Recibo") Then
                .Bands(0).Columns.Item("Estado_Recibo").ValueList = .ValueLists.Item("Lista1")
                .Bands(0).Columns("Estado_Recibo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If

            ' Band 1 receives the same Lista1 object rather than a copy, so changing its items
            ' changes the drop-down in both bands.
            If .Bands(1).Columns.Exists("Estado_Recibo") Then
                .Bands(1).Columns.Item("Estado_Recibo").ValueList = .ValueLists.Item("Lista1")
                .Bands(1).Columns("Estado_Recibo").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
            End If
        End With

        '-------------------------------------------
        'Cambiar formato de las columnas 
        '-------------------------------------------
        GridRemesas_Lineas.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        ' Every band 0 column is hidden first and then only the listed ones are shown again, so a
        ' new column in the lines data stays hidden until it is added here. Free column sizing,
        ' set just above, lets these widths differ from band 1.
        With Me.GridRemesas_Lineas.DisplayLayout.Bands(0)
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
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
            .Columns("Apunte_Manual").Hidden = False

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
            .Columns("Apunte_Manual").Width = 50

            ' Captions come from Traduc keys, so their text follows the active language; the keys
            ' in band 1 match these except for Concepto_Recibo.
            .Columns("Num_Serie").Header.Caption = Traduc(3778)
            .Columns("Num_Recibo").Header.Caption = Traduc(4104)
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(4105)
            .Columns("Codigo_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4043)
            .Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Fecha_Vto").Header.Caption = Traduc(4040)

            ' IBAN, IBAN Ant. and BIC are literal captions that do not go through Traduc, so they
            ' read the same in every language.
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
            .Columns("Apunte_Manual").Header.Caption = Traduc(4103)


            ' Positions 0 to 25 cover all 26 shown columns with no gaps. Apunte_Manual leads, and
            ' Estado_Recibo sits at 9, right after Fecha_Vto, although it is unhidden near the end
            ' of the list above. A new column needs a free position, or the positions after it
            ' must shift.
            .Columns("Apunte_Manual").Header.VisiblePosition = 0
            .Columns("Num_Serie").Header.VisiblePosition = 1
            .Columns("Num_Recibo").Header.VisiblePosition = 2
            .Columns("Num_Factura").Header.VisiblePosition = 3
            .Columns("Fecha_Factura").Header.VisiblePosition = 4
            .Columns("Codigo_Cliente").Header.VisiblePosition = 5
            .Columns("Nombre_Cliente").Header.VisiblePosition = 6
            .Columns("Importe").Header.VisiblePosition = 7
            .Columns("Fecha_Vto").Header.VisiblePosition = 8
            .Columns("Estado_Recibo").Header.VisiblePosition = 9

            .Columns("Cta_IBAN").Header.VisiblePosition = 10
            .Columns("Cta_Cliente").Header.VisiblePosition = 11
            .Columns("Cta_IBAN_Anterior").Header.VisiblePosition = 12
            .Columns("Cta_Cliente_Anterior").Header.VisiblePosition = 13
            .Columns("Notificar_Cambio_Cta").Header.VisiblePosition = 14

            .Columns("Nombre_Banco").Header.VisiblePosition = 15
            .Columns("BIC").Header.VisiblePosition = 16
            .Columns("Notificar_Cambio_Banco").Header.VisiblePosition = 17

            .Columns("Ref_Mandato").Header.VisiblePosition = 18
            .Columns("Fecha_Mandato").Header.VisiblePosition = 19
            .Columns("Notificar_Cambio_Mandato").Header.VisiblePosition = 20

            .Columns("Concepto_Recibo").Header.VisiblePosition = 21
            .Columns("Direccion_Cliente").Header.VisiblePosition = 22
            .Columns("CP_Cliente").Header.VisiblePosition = 23
            .Columns("Poblacion_Cliente").Header.VisiblePosition = 24
            .Columns("Codigo_Pais").Header.VisiblePosition = 25

            ' Only Fecha_Vto is right-aligned; band 1 repeats the same setting.
            .Columns("Fecha_Vto").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With


        ' Band 1 repeats the band 0 layout for child rows, with two differences. It has no
        ' Apunte_Manual column, and Concepto_Recibo takes its caption from key 4110 instead of
        ' 14962.
        With Me.GridRemesas_Lineas.DisplayLayout.Bands(1)
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Num_Serie").Hidden = False
            .Columns("Num_Recibo").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Fecha_Vto").Hidden = False
            .Columns("Estado_Recibo").Hidden = False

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
            .Columns("Codigo_Pais").Hidden = False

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

            .Columns("Num_Serie").Header.Caption = Traduc(3778)
            .Columns("Num_Recibo").Header.Caption = Traduc(4104)
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(4105)
            .Columns("Codigo_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4043)
            .Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Fecha_Vto").Header.Caption = Traduc(4040)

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

            .Columns("Concepto_Recibo").Header.Caption = Traduc(4110)
            .Columns("Direccion_Cliente").Header.Caption = Traduc(4116)
            .Columns("CP_Cliente").Header.Caption = Traduc(4118)
            .Columns("Poblacion_Cliente").Header.Caption = Traduc(4120)
            .Columns("Estado_Recibo").Header.Caption = Traduc(14963)
            .Columns("Codigo_Pais").Header.Caption = Traduc(193)


            ' Without Apunte_Manual every position here is one lower than in band 0: Num_Serie
            ' goes from 1 to 0 and Codigo_Pais from 25 to 24, giving 25 columns at positions 0 to
            ' 24.
            .Columns("Num_Serie").Header.VisiblePosition = 0
            .Columns("Num_Recibo").Header.VisiblePosition = 1
            .Columns("Num_Factura").Header.VisiblePosition = 2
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

            .Columns("Fecha_Vto").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        End With

        ' With CheckOnExpand the grid checks for child rows only when a row is expanded, so a
        ' header-band row can show an expansion indicator before anything is known about its band
        ' 1 children.
        Me.GridRemesas_Lineas.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
    End Sub


    ''' <summary>
    ''' Registers the header controls and then one entry per grid column in each band. The three
    ''' restriction objects built first are passed into those entries, so they must exist before the
    ''' Add calls.
    ''' </summary>
    Private Sub DefinirFoco(ByVal x As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles

        '----------------------------------
        'Restringir 
        '-----------------------------------
        Dim Res_CP_Cliente As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        ' This search-button restriction lists Codigo and Poblacion from Poblaciones. It is passed
        ' only for CP_Cliente in band 0; band 1 registers CP_Cliente as non-editable instead.
        Res_CP_Cliente.ColumnaBotonBusqueda = True
        Res_CP_Cliente.SQL_Tabla = "Poblaciones"
        Res_CP_Cliente.SQL_Columnas = "Codigo,Poblacion"

        ' One shared instance with ColumnaEditable off is reused for Importe in both bands, so
        ' changing it affects both entries.
        Dim Res_NoModificable As New zClsRestriccion(zModTipos.TipoRes.ColumnaNoEditable)
        Res_NoModificable.ColumnaEditable = False

        ' GridPermitirModificarLineas is on here. This object is passed with the grid entry below,
        ' which also carries GridNoEditable.
        Dim Res_Permitir_Modificar As New zClsRestriccion(zModTipos.TipoRes.GridEditable)
        Res_Permitir_Modificar.GridPermitirModificarLineas = True


        ' Header controls are handed over in this order. Fecha_Y_Hora_Confeccion is typed as a
        ' date with time and Fecha_Cargo as a short date; Recibo_Papel_Fichero passes its extra
        ' argument in the third position.
        x.Add(Num_Remesa)
        x.Add(Fecha_Y_Hora_Confeccion, zModTipos.TipoRes.FechaConHora)
        x.Add(Fecha_Cargo, zModTipos.TipoRes.FechaCorta)
        x.Add(Recibo_Papel_Fichero, , 2)
        x.Add(Medio_Cobro)
        x.Add(Nombre_Fichero)
        x.Add(Identificacion_Mensaje)
        x.Add(Cabecera_Remesa_1)
        x.Add(Cabecera_Remesa_2)
        x.Add(Cabecera_Remesa_3)


        ' The grid is registered with GridNoEditable as its type plus the line-modification
        ' restriction. The column entries that follow then set rules one column at a time.
        x.AddGrid(GridRemesas_Lineas, zModTipos.TipoRes.GridNoEditable, Res_Permitir_Modificar)

        ' Band 0 key and identity columns are ColumnaNoEditable: Apunte_Manual, series, receipt,
        ' invoice, invoice date and customer.
        x.AddGridR(GridRemesas_Lineas, "Apunte_Manual", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Num_Serie", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Num_Recibo", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Num_Factura", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Fecha_Factura", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Codigo_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(GridRemesas_Lineas, "Nombre_Cliente", zModTipos.TipoRes.ColumnaNoEditable)

        ' Importe passes no type but supplies Res_NoModificable in the fifth position, unlike its
        ' neighbours, which pass ColumnaNoEditable as the type.
        x.AddGridR(GridRemesas_Lineas, "Importe", , , Res_NoModificable)
        x.AddGridR(GridRemesas_Lineas, "Fecha_Vto", zModTipos.TipoRes.ColumnaNoEditable)
        ' From Estado_Recibo down to Codigo_Pais, band 0 columns are registered without a
        ' restriction type, apart from CP_Cliente. Estado_Recibo uses the Lista1 drop-down set up
        ' in Definir_Propiedades.
        x.AddGridR(GridRemesas_Lineas, "Estado_Recibo")

        x.AddGridR(GridRemesas_Lineas, "Cta_IBAN")
        x.AddGridR(GridRemesas_Lineas, "Cta_Cliente")
        x.AddGridR(GridRemesas_Lineas, "Cta_IBAN_Anterior")
        x.AddGridR(GridRemesas_Lineas, "Cta_Cliente_Anterior")
        x.AddGridR(GridRemesas_Lineas, "Notificar_Cambio_Cta")

        x.AddGridR(GridRemesas_Lineas, "Nombre_Banco")
        x.AddGridR(GridRemesas_Lineas, "BIC")
        x.AddGridR(GridRemesas_Lineas, "Notificar_Cambio_Banco")

        x.AddGridR(GridRemesas_Lineas, "Ref_Mandato")
        x.AddGridR(GridRemesas_Lineas, "Fecha_Mandato")
        x.AddGridR(GridRemesas_Lineas, "Notificar_Cambio_Mandato")

        x.AddGridR(GridRemesas_Lineas, "Concepto_Recibo")
        x.AddGridR(GridRemesas_Lineas, "Direccion_Cliente")
        ' CP_Cliente gets both the ColumnaBotonBusqueda type and the Poblaciones restriction built
        ' above.
        x.AddGridR(GridRemesas_Lineas, "CP_Cliente", zModTipos.TipoRes.ColumnaBotonBusqueda, , Res_CP_Cliente)
        x.AddGridR(GridRemesas_Lineas, "Poblacion_Cliente")
        x.AddGridR(GridRemesas_Lineas, "Codigo_Pais")

        ' The overload with a leading 1 targets band 1. Every entry from here to the end passes
        ' ColumnaNoEditable and covers the same 25 columns as the band 1 layout, with
        ' Apunte_Manual absent.
        x.AddGridR(1, GridRemesas_Lineas, "Num_Serie", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Num_Recibo", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Num_Factura", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Fecha_Factura", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Codigo_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Nombre_Cliente", zModTipos.TipoRes.ColumnaNoEditable)

        ' In band 1, Importe carries both the ColumnaNoEditable type and the shared
        ' Res_NoModificable restriction, while band 0 passes only the restriction.
        x.AddGridR(1, GridRemesas_Lineas, "Importe", zModTipos.TipoRes.ColumnaNoEditable, , Res_NoModificable)
        x.AddGridR(1, GridRemesas_Lineas, "Fecha_Vto", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Estado_Recibo", zModTipos.TipoRes.ColumnaNoEditable)

        x.AddGridR(1, GridRemesas_Lineas, "Cta_IBAN", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Cta_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Cta_IBAN_Anterior", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Cta_Cliente_Anterior", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Notificar_Cambio_Cta", zModTipos.TipoRes.ColumnaNoEditable)

        x.AddGridR(1, GridRemesas_Lineas, "Nombre_Banco", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "BIC", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Notificar_Cambio_Banco", zModTipos.TipoRes.ColumnaNoEditable)

        x.AddGridR(1, GridRemesas_Lineas, "Ref_Mandato", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Fecha_Mandato", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Notificar_Cambio_Mandato", zModTipos.TipoRes.ColumnaNoEditable)

        ' The trailing band 1 text and address columns are also ColumnaNoEditable. CP_Cliente gets
        ' no search button in this band, unlike band 0.
        x.AddGridR(1, GridRemesas_Lineas, "Concepto_Recibo", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Direccion_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "CP_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Poblacion_Cliente", zModTipos.TipoRes.ColumnaNoEditable)
        x.AddGridR(1, GridRemesas_Lineas, "Codigo_Pais", zModTipos.TipoRes.ColumnaNoEditable)
    End Sub
End Class
