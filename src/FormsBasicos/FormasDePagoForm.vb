' Maintenance form for payment-form records, editing one typed DataSet table through a single
' binding source. On load it points the binding at that table with constraints relaxed and opens
' the first tab. Two configuration event handlers hand the maintenance framework its data object,
' DataSet, binding source and field order. Nuevo fills defaults into the new row after the base
' class creates it.
Imports CapaDatos.BDP_FormasDePago.FormasDePago
Imports CapaDatos.BDP_FormasDePago
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaRecursos.Recursos

Public Class FormasDePagoForm

    Private Sub FormasDePagoForm_Cargar() Handles Me.Load

        With FormasDePagoBinding
            ' DataSource must already be a DataSet for this cast; with constraints off, rows can
            ' be edited without the DataSet checking its constraints.
            CType(.DataSource, DataSet).EnforceConstraints = False
            ' The member name comes from the typed table, so it follows that table's name.
            .DataMember = FormasDePagoDataSet.FormasDePago.TableName
            .EndEdit()
        End With

        ' Opens on the first tab page.
        TabControl.SelectedTab = UltraTabPageControl1.Tab

    End Sub

    Private Sub ActivarTabla(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        ' The form edits the payment forms maintenance over its DataSet and binding source.
        c.Ref_Mto = New CapaDatosProcesos.PaymentFormNames
        c.Ref_DataSet = FormasDePagoDataSet
        c.AddBs(FormasDePagoBinding)
    End Sub

    Private Sub OrdenControles(ByVal f As zClsFoco) Handles Me.cfg_OrdenControles
        ' The record's fields in the order the tabs show them; the code first, as the key.
        f.Add(Codigo)
        f.Add(Descripcion)
        f.Add(Tipo_FP)
        f.Add(Num_Vencimientos)
        f.Add(Dias_Hasta_Primer_Vencimiento)
        f.Add(Dias_Entre_Vencimientos)
        f.Add(Dto_Pronto_Pago)
        f.Add(Financiacion)
        f.Add(Sumar_Importe_Aviso_Caja)
        f.Add(Recibo_Bancario)
        f.Add(EmitirVencimientos_SinRecibos)
        f.Add(Transferencia_Bancaria)
        f.Add(FormaPago_Destino)
        f.Add(Pagos_No_Acumulables)
        f.Add(Tipo_Pasarela)
        f.Add(FP_SinCambio)
        f.Add(Tipo_Pasarela_Web)
        f.Add(NoAbrirCajon)
        f.Add(Activar_Divisa_Gibraltar)
        f.Add(UnaLibra_x_Euros_Gibraltar)
    End Sub

    Protected Overrides Sub Nuevo()
        Call MyBase.Nuevo()
        ' The new record's defaults; the code is the one typed in the key editor.
        If ModoMantenimiento <> zModTipos.TipoModoMto.Edicion Then Exit Sub
        ' Writes to the table's first row, so that row must exist once Edicion mode is reached.
        With FormasDePagoDataSet.FormasDePago(0)
            .Descripcion = ""
            .Financiacion = 0
            ' With the global early-payment flag on and an amount of 2, the new record gets a
            ' discount of 2; with the flag off it gets 0.
            If CapaRecursos.ConstantesVGApp.gDtoProntoPago Then .Dto_Pronto_Pago = CapaRecursos.ConstantesVGApp.gImportePP Else .Dto_Pronto_Pago = 0
            .Dias_Entre_Vencimientos = 0
            .Dias_Hasta_Primer_Vencimiento = 0
            .Num_Vencimientos = 0
            .Recibo_Bancario = False
            .EmitirVencimientos_SinRecibos = False
            .Pagos_No_Acumulables = False
            .Tipo_FP = 1
            .Sumar_Importe_Aviso_Caja = False
            .FP_SinCambio = False
            .Tipo_Pasarela = 0
            .UnaLibra_x_Euros_Gibraltar = 0
            .Activar_Divisa_Gibraltar = False
            .FormaPago_Destino = Nothing
        End With
    End Sub

End Class
