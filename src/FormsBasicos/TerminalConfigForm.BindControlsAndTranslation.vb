' Wires a terminal configuration editor into the maintenance framework inherited from zFormBase.
' ActivateTable handles cfg_ActivarTabla and hands the framework the Terminal validator, the
' terminals dataset and two binding sources. BindControls handles cfg_OrdenControles and registers
' each editable control, the shifts grid and its columns with zFocos in sequence, with restriction
' types, lookups and positional defaults. TraducirFormulario runs the base translation and then
' sets tab captions, labels and option-set item texts from Traduc codes. BindControls makes sure
' the grid's Descripcion column exists before any restriction names it.
Imports CapaUtil
Imports CapaUtil.zModTipos
Imports CapaRecursos
Imports System.Windows.Forms
Imports Traducs.Traducs
Imports CapaDatos

Partial Public Class TerminalConfigForm
    Inherits zFormBase

    ''' <summary>
    ''' The terminal being edited: its header and its price types by shift (the shifts grid).
    ''' </summary>
    Private Terminal As New TerminalMaintenanceValidator(True, False, False, False, False)

    ''' <summary>
    ''' Gives the framework its references: Terminal is the same field instance the form keeps, so
    ''' the framework validates through that object. Both binding sources are added,
    ''' TerminalsBindingSource before bsDatos1.
    ''' </summary>
    Private Sub ActivateTable(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = Terminal
        c.Ref_DataSet = DsTerminales
        c.AddBs(TerminalsBindingSource)
        c.AddBs(bsDatos1)
    End Sub

    Private Sub BindControls(ByVal zFocos As zClsFoco) Handles Me.cfg_OrdenControles
        ' Adds an unbound Descripcion column to band 0 when it is absent, because AddGridR below
        ' and zrTurno's GridInfo_ColumnaDestino both name it. The Exists check stops a second call
        ' from adding the column twice.
        If Not Me.ShiftsGrid.DisplayLayout.Bands.Item(0).Columns.Exists("Descripcion") Then
            Me.ShiftsGrid.DisplayLayout.Bands.Item(0).Columns.Add("Descripcion")
        End If

        ' Sets up the Turno column lookup: it is non-editable with a search button, queries
        ' Codigo,Descripcion from Turnos, matches on Codigo and shows Descripcion in the grid's
        ' Descripcion column.
        Dim zrTurno As New zClsRestriccion(zModTipos.TipoRes.GridNoEditable) With {.ColumnaBotonBusqueda = True, .SQL_Tabla = "Turnos", .SQL_Columnas = "Codigo,Descripcion", .GridInfo_Tabla = "Turnos",
                                                                                 .GridInfo_Buscar = "Codigo", .GridInfo_Mostrar = "Descripcion", .GridInfo_ColumnaDestino = "Descripcion"}
        ' One instance is shared by every series printer editor below, so a change here alters all
        ' five.
        Dim zrDescuento As New zClsRestriccion(zModTipos.TipoRes.Precio) With {.MostrarMoneda = False}

        With zFocos
            .Add(Codigo)
            .Add(Descripcion)
            .Add(Camarero_Defecto)
            ' Calls written as ".Add(control, , n)" leave the restriction type at its default and
            ' pass only the third argument positionally, here 0, elsewhere 1.
            .Add(MaxiPantalla_Defecto, , 0)
            ' Descuento is restricted as a percentage, and TraducirFormulario appends " %" to its
            ' label to match.
            .Add(Descuento, zModTipos.TipoRes.Porcentaje)
            .Add(Impresora_Cajon, , 0)
            .Add(Impresora_Informes, , 0)
            .Add(Impresora_Display, , 0)
            .Add(No_Cerrar_Dias_Si_Tickets_Aparcados)
            .Add(No_Cerrar_Dia_Si_Mesa_Con_Saldo)
            .Add(No_Cerrar_Turno_Si_Tickets_Aparcados)
            .Add(No_Cerrar_Turno_Si_Mesa_Con_Saldo)
            .Add(Imprimir_Ticket)
            .Add(Con_Dto_Linea)
            .Add(Entrada_Deposito)
            .Add(Peticion_Cambio, , 0)
            .Add(Peticion_Cambio_Mesas, , 0)
            .Add(Cantidad_Sola, , 1)


            'Además del control, introducimos el rm
            .AddGrid(ShiftsGrid, zModTipos.TipoRes.GridEditable)
            ' Each AddGridR names a column of ShiftsGrid by key, so a renamed column must be
            ' renamed here too. Codigo and Linea take the Numerico9 restriction.
            .AddGridR(ShiftsGrid, "Codigo", zModTipos.TipoRes.Numerico9)
            .AddGridR(ShiftsGrid, "Linea", zModTipos.TipoRes.Numerico9)
            .AddGridR(ShiftsGrid, "Turno", , , zrTurno)
            ' Descripcion takes no restriction because zrTurno sets its value from the Turno
            ' lookup instead of user typing.
            .AddGridR(ShiftsGrid, "Descripcion", zModTipos.TipoRes.Ninguna)
            ' Tipo_Precio passes only the positional third argument, 1, like the header controls
            ' that use ", , 1".
            .AddGridR(ShiftsGrid, "Tipo_Precio", , 1)

            ' Each series editor (counter, tables, rectifying) is followed by its printer editors.
            ' These are numeric with third argument 0 and use zrDescuento, which hides the currency
            ' symbol.
            .Add(Series1Editor)
            .Add(TicketCopiesEditor, zModTipos.TipoRes.Numerico, 0, zrDescuento)
            .Add(ReceiptCopiesEditor, zModTipos.TipoRes.Numerico, 0, zrDescuento)

            .Add(Series2Editor)
            .Add(NumberingEditor, zModTipos.TipoRes.Numerico, 0, zrDescuento)
            .Add(RepeatMaxEditor, zModTipos.TipoRes.Numerico, 0, zrDescuento)

            ' Unlike the other two series, the rectifying series has only one printer editor after
            ' it, and it shares zrDescuento as well.
            .Add(RectifyingSeriesEditor)
            .Add(Impresora_Fra_Rectificativas, zModTipos.TipoRes.Numerico, 0, zrDescuento)


            .Add(Aparca_Tic_Empleado, , 0)
            .Add(Coment_Tic_Aparcados, , 0)
            .Add(Imprimir_Comprobante_Aparcar)
            ' This printer field is numeric but passes no third argument and no zrDescuento, so
            ' the currency setting of the series printers does not apply to it.
            .Add(Impresora_Comprobante_Tic_Aparc, zModTipos.TipoRes.Numerico)
            ' All ten payment method controls are registered the same way, each with third
            ' argument 0.
            .Add(Forma_Pago1, , 0)
            .Add(Forma_Pago2, , 0)
            .Add(Forma_Pago3, , 0)
            .Add(Forma_Pago4, , 0)
            .Add(Forma_Pago5, , 0)
            .Add(Forma_Pago6, , 0)
            .Add(Forma_Pago7, , 0)
            .Add(Forma_Pago8, , 0)
            .Add(Forma_Pago9, , 0)
            .Add(Forma_Pago10, , 0)


            .Add(Visualizar_Camarero_Comanda)
            .Add(Visualizar_Nivel_Comandas)
            .Add(VisualizarEtiquetaComprobanteEnTpv)

            .Add(Desactivar_Combinado_Auto)
            .Add(NoDesactivar_Combinado_AL_Cerrar_Ticket)

            .Add(Texto_Display_Linea_Inicial1)
            .Add(Texto_Display_Linea_Inicial2)
            .Add(Texto_Display_Cortesia_Linea1)
            .Add(Texto_Display_Cortesia_Linea2)
            .Add(Texto_Display_Linea_Final1)
            .Add(Texto_Display_Linea_Final2)
            ' The courtesy message time is restricted as hours and minutes, not as a plain number.
            .Add(Tiempo_Display_Mensaje_Cortesia, zModTipos.TipoRes.HoraMin)
            .Add(VisualizacionDisplayPeso)
            .Add(BorrarDisplayDespuesDeTicket)

            .Add(OpcionParaCerrarAlCobrar)
            .Add(AbrirCajonDespuesDeCerrar)

            'Columna Apagar_Ordenador añadida en el fichero de configuración IDIOMA como columna ya existente, pero al reconocer este parámetro asignamos por defecto la opción despúes de cerrar.
            .Add(Apagar_Ordenador, , 1)

            .Add(Sistema_Acsesos, , 1)
            .Add(Cerrar_Sin_Imprimir)
            .Add(Control_Empleados)

            .Add(Recuperar_Empleado_Ultima_Linea)

            .Add(No_Permitir_Cambio_Empleado_Por_Operacion)

            .Add(Pago_Directo, , 1)

            .Add(Comentario_Repeticiones_TicFac)
            ' The two repetition maximums are added with default arguments, unlike the numeric
            ' printer fields above.
            .Add(Numero_Max_Repeticiones_TicFac)
            .Add(Numero_Max_Repeticiones_Justificantes)
            .Add(Texto_Emision_Comprobante)

            .Add(Tipo_Agrupacion, , 1)
            .Add(Informes_Nombre_Empresa)
            .Add(Informes_Direccion)
            .Add(Informes_Poblacion)
            .Add(Informes_Nif)
            .Add(Tipo_Impresion_Informes, , 1)
            .Add(Hora_Informes)
            .Add(Informes_Codigo_Desc)
            .Add(Numeracion_Informes)
        End With


    End Sub

    ''' <summary>
    ''' The base translation runs first so that the specific captions set below replace whatever it
    ''' assigns to the same controls.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()
        PrintersTab.Tabs("Generalidades").Text = Traduc(2012)
        PrintersTab.Tabs("Tickets").Text = Traduc(2121)
        ' The tab keys skip even numbers (Param1, Param3, Param5), but the captions count 1, 2, 3.
        ' For example, Param3 shows Traduc(2067) followed by " 2".
        PrintersTab.Tabs("Param1").Text = Traduc(2067) & " 1"
        PrintersTab.Tabs("Param3").Text = Traduc(2067) & " 2"
        PrintersTab.Tabs("Param5").Text = Traduc(2067) & " 3"

        ' Option-set texts are assigned by item index, so the designer's item order decides which
        ' text each stored value shows. An option set with fewer items than the indexes used here
        ' fails at that line.
        Me.Pago_Directo.Items.Item(0).DisplayText = Traduc(2066)
        Me.Pago_Directo.Items.Item(1).DisplayText = Traduc(2063)
        Me.Pago_Directo.Items.Item(2).DisplayText = Traduc(2064)

        Me.Sistema_Acsesos.Items.Item(0).DisplayText = Traduc(1943)
        Me.Sistema_Acsesos.Items.Item(1).DisplayText = Traduc(1944)
        Me.Sistema_Acsesos.Items.Item(2).DisplayText = Traduc(1945)

        Me.Cantidad_Sola.Items.Item(0).DisplayText = Traduc(1961)
        Me.Cantidad_Sola.Items.Item(1).DisplayText = Traduc(1962)

        ' Apagar_Ordenador has three items. BindControls passes 1 as its third argument, which the
        ' comment there links to the after-closing choice.
        Me.Apagar_Ordenador.Items.Item(0).DisplayText = Traduc(2044)
        Me.Apagar_Ordenador.Items.Item(1).DisplayText = Traduc(2101)
        Me.Apagar_Ordenador.Items.Item(2).DisplayText = Traduc(1956)

        ' Tipo_Impresion_Informes gets its item texts in reverse code order: item 0 takes 1233 and
        ' item 1 takes 1232.
        Me.Tipo_Impresion_Informes.Items.Item(0).DisplayText = Traduc(1233)
        Me.Tipo_Impresion_Informes.Items.Item(1).DisplayText = Traduc(1232)

        ' Tipo_Agrupacion needs four items, and their codes are not in item order: 2022, 2023,
        ' 2020, 2021.
        Me.Tipo_Agrupacion.Items.Item(0).DisplayText = Traduc(2022)
        Me.Tipo_Agrupacion.Items.Item(1).DisplayText = Traduc(2023)
        Me.Tipo_Agrupacion.Items.Item(2).DisplayText = Traduc(2020)
        Me.Tipo_Agrupacion.Items.Item(3).DisplayText = Traduc(2021)

        Me.Informes_Codigo_Desc.Items.Item(0).DisplayText = Traduc(1240)
        Me.Informes_Codigo_Desc.Items.Item(1).DisplayText = Traduc(1241)

        CombinedDeactivationGroup.Text = Traduc(1955)
        Cerrar_Sin_Imprimir.Text = Traduc(1616)
        LblCodigo.Text = Traduc(1)
        VisualizationGroup.Text = Traduc(1192)
        LblComentario_Repeticiones_TicFac.Text = Traduc(1967)
        Coment_Tic_Aparcados.Text = Traduc(1968)
        Control_Empleados.Text = Traduc(1972)
        Desactivar_Combinado_Auto.Text = Traduc(1974)
        LblDescripcion.Text = Traduc(51)
        ' Appends " %" to the discount label, matching the Porcentaje restriction on Descuento.
        LblDescuento.Text = Traduc(1723) & " %"
        LblInformes_Direccion.Text = Traduc(4)
        DesignTicketCaption.Text = Traduc(1982)
        GroupBox5.Text = Traduc(901)
        LblCamarero_Defecto.Text = Traduc(1990)
        Entrada_Deposito.Text = Traduc(1992)
        GroupBox10.Text = Traduc(1426)
        Hora_Informes.Text = Traduc(1229)
        ' Two receipt printer labels share code 2025, so they show the same text.
        LblImpresora_Comprobante_TicMesas.Text = Traduc(2025)
        EmissionGroup.Text = Traduc(2019)
        LblImpresora_Cajon.Text = Traduc(1234)
        LblImpresora_Comprobante_Tic.Text = Traduc(2025)
        Impresora_Comprobante_Tic_AparcLabel.Text = Traduc(2026)
        LblImpresora_Display.Text = Traduc(2027)
        Impresora_Fra_RectificativasLabel.Text = Traduc(2029)
        LblImpresora_Informes.Text = Traduc(1235)
        LblImpresora_Tickets_Mesas.Text = Traduc(906)
        Imprimir_Comprobante_Aparcar.Text = Traduc(2033)
        Imprimir_Ticket.Text = Traduc(2034)
        LblMaxiPantalla_Defecto.Text = Traduc(2039)
        LblInformes_Nif.Text = Traduc(393)
        No_Cerrar_Turno_Si_Mesa_Con_Saldo.Text = Traduc(2045)
        No_Cerrar_Turno_Si_Tickets_Aparcados.Text = Traduc(2046)
        NoDesactivar_Combinado_AL_Cerrar_Ticket.Text = Traduc(2047)
        No_Permitir_Cambio_Empleado_Por_Operacion.Text = Traduc(2048)
        LblInformes_Nombre_Empresa.Text = Traduc(2051)
        Label14.Text = Traduc(2052)
        LblNumeracion_Informes.Text = Traduc(1263)
        LblNumero_Max_Repeticiones_TicFac.Text = Traduc(2056)
        CloseOptionsGroup.Text = Traduc(2059)
        AccessGroup.Text = Traduc(2060)
        GroupBox21.Text = Traduc(2062)
        ' Payment and these two group boxes use codes from the 22000 range instead of the 2000
        ' range used around them.
        LblPagoDirecto.Text = Traduc(22034)
        GroupBox7.Text = Traduc(22035)
        GroupBox19.Text = Traduc(22036)
        ReportsGroup.Text = Traduc(2077)
        LblPeticion_Cambio_Mesas.Text = Traduc(2078)
        LblInformes_Poblacion.Text = Traduc(9)
        Recuperar_Empleado_Ultima_Linea.Text = Traduc(2103)
        GroupBox20.Text = Traduc(2111)
        LblTexto_Display_Cortesia_Linea1.Text = Traduc(2114)
        LblTexto_Display_Cortesia_Linea2.Text = Traduc(2115)
        LblTexto_Emision_Comprobante.Text = Traduc(2116)
        LblTexto_Display_Linea_Final1.Text = Traduc(2117)
        LblTexto_Display_Linea_Final2.Text = Traduc(2118)
        LblTexto_Display_Linea_Inicial1.Text = Traduc(2119)
        LblTexto_Display_Linea_Inicial2.Text = Traduc(2120)
        ReceiptPrintersGroup.Text = Traduc(1734)
        Aparca_Tic_Empleado.Text = Traduc(2122)
        TiempoDisplayMensajeLabel.Text = Traduc(2125)
        Label1.Text = Traduc(2126)
        LblTipo_Impresion_Informes.Text = Traduc(2127)
        Con_Dto_Linea.Text = Traduc(2131)
        PaymentMethodGroup.Text = Traduc(2134)
        VisualizacionDisplayPeso.Text = Traduc(2135)
        BorrarDisplayDespuesDeTicket.Text = Traduc(14079)
        Visualizar_Camarero_Comanda.Text = Traduc(2136)
        Visualizar_Nivel_Comandas.Text = Traduc(2137)

        ' Label22 and Label24 show the same text, code 22041.
        Label22.Text = Traduc(22041)
        Label24.Text = Traduc(22041)
        LblTiempoMedio.Text = Traduc(22046)
        CashDrawerGroup.Text = Traduc(22675)
        AbrirCajonDespuesDeCerrar.Text = Traduc(22676)
        ' Item 2 of OpcionParaCerrarAlCobrar reuses code 1616, so it shows the same text as the
        ' Cerrar_Sin_Imprimir caption above.
        OpcionParaCerrarAlCobrar.Items.Item(0).DisplayText = Traduc(22677)
        OpcionParaCerrarAlCobrar.Items.Item(1).DisplayText = Traduc(1615)
        OpcionParaCerrarAlCobrar.Items.Item(2).DisplayText = Traduc(1616)
        OpcionParaCerrarAlCobrar.Items.Item(3).DisplayText = Traduc(22678)
        No_Cerrar_Dias_Si_Tickets_Aparcados.Text = Traduc(23067)
        No_Cerrar_Dia_Si_Mesa_Con_Saldo.Text = Traduc(23068)
        VisualizarEtiquetaComprobanteEnTpv.Text = Traduc(23072)

        ' Peticion_Cambio and Peticion_Cambio_Mesas each set three items, with distinct codes for
        ' the counter and tables versions.
        Peticion_Cambio.Items.Item(0).DisplayText = Traduc(2086)
        Peticion_Cambio.Items.Item(1).DisplayText = Traduc(2085)
        Peticion_Cambio.Items.Item(2).DisplayText = Traduc(2089)

        Peticion_Cambio_Mesas.Items.Item(0).DisplayText = Traduc(2088)
        Peticion_Cambio_Mesas.Items.Item(1).DisplayText = Traduc(2087)
        Peticion_Cambio_Mesas.Items.Item(2).DisplayText = Traduc(2090)


    End Sub


End Class
