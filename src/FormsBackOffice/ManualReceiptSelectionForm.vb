' Shows one invoice, found by series and number, with its receipt or transfer rows in a grid where
' the user ticks rows by hand. The Compras flag switches both the grid layout and the data loading
' between a purchase mode and a sales mode. The purchase mode uses a supplier invoice and its
' transfer rows; the sales mode uses a customer invoice and its receipt rows. MiGridConfig hides
' every band column, then shows and registers only the columns for the current mode. CargarDatos
' reads the invoice header into the form controls, fills the matching view from the database and
' clears every row's selection flag. Both methods branch on Compras, so they must run with the
' same value, because each mode names columns the other lacks (Seleccion against Seleccionada).
Option Explicit On

Imports CapaUtil.zModTipos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports CapaDatos_Gestion.DsFacturasGestion
Imports CapaDatos_Stocks.DsFacturasC

Public Class ManualReceiptSelectionForm

#Region "Variables Locales"

    Private PorDevolucion As Decimal
    Private Tabla As VistaSeleccionManualVto_SEPADataTable
    Private TablaC As VistaTransferenciasComprasDataTable
    ''' <summary>
    ''' Chooses the purchase branch when True and the sales branch when False, in both the grid
    ''' setup and the data load.
    ''' </summary>
    Private Manual As Boolean
    ''' <summary>
    ''' Only the value 1 matters here: in sales mode it limits the loaded rows to those flagged as
    ''' receipts. Any other value loads every due-date row of the invoice.
    ''' </summary>
    Private TypeRecibo As Integer
    Private Compras As Boolean
    ''' <summary>
    ''' The invoice header read by series and number: sales (CapaDatosProcesos's NativeInvoiceDocument) or
    ''' purchases.
    ''' </summary>
    Private LeerCBF As New CapaDatosProcesos.NativeInvoiceDocument(False, False)
    ''' <summary>
    ''' Reads a purchase invoice header by series and number; used only when Compras is True.
    ''' </summary>
    Private LeerBDC As New LectorFacturaCompra

#End Region

#Region "Gestion de Grid"

    ''' <summary>
    ''' Registers the grid and its columns with Focus under one restriction object per kind of rule,
    ''' then sets captions, input masks, alignment and widths for the active mode. Columns are
    ''' addressed by name, so the band must already hold the columns of the matching view when this
    ''' runs.
    ''' </summary>
    Private Sub MiGridConfig()

        ' Grid-level restriction that allows existing lines to be modified, passed to AddGrid in
        ' both modes.
        Dim ResCab6 As New zClsRestriccion(zModTipos.TipoRes.Grid)
        With ResCab6
            .GridPermitirModificarLineas = True
        End With
        ' Non-editable price-style restriction, applied to the Importe column so amounts are shown
        ' but not typed over.
        Dim ResCab2 As New zClsRestriccion(zModTipos.TipoRes.Precio)
        With ResCab2
            .ColumnaEditable = False
        End With
        ' Short-date restriction whose default is zSQL.FechaMinima and which is not editable,
        ' applied to Fecha_Pago.
        Dim ResCab13 As New zClsRestriccion(zModTipos.TipoRes.FechaCorta)
        With ResCab13
            .ValorPorDefecto = zSQL.FechaMinima
            .ColumnaEditable = False
        End With
        Dim ResCab18 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With ResCab18
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "MedioDeCobros"
            .SQL_Columnas = "Codigo,Descripcion"
            .ColumnaBotonBusqueda = True
        End With
        Dim ResCab21 As New zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        With ResCab21
            .ColumnaBotonBusqueda = True
            .SQL_Tabla = "MediosDePagos"
            .SQL_Columnas = "Codigo,Descripcion"
            .ColumnaBotonBusqueda = True
        End With

        ' Purchase layout: transfer number, payment method and Seleccion. The sales branch below
        ' uses receipt, collection method, remittance number and Seleccionada instead.
        If Compras Then
            Focus.AddGrid(ReceiptGrid, zModTipos.TipoRes.GridEditable, ResCab6)
            With ReceiptGrid.DisplayLayout.Bands(0)
                ' Every column is hidden first, so any column the view adds later stays out of
                ' sight unless it is unhidden by name below.
                For I As Integer = 0 To .Columns.Count - 1
                    .Columns(I).Hidden = True
                Next
                .Columns("Fecha").Hidden = False
                .Columns("Importe").Hidden = False
                .Columns("Transferencia").Hidden = False
                .Columns("Medio_De_Pago").Hidden = False
                .Columns("Desc_MedioPago").Hidden = False
                .Columns("Num_Transferencia").Hidden = False
                .Columns("Pagado").Hidden = False
                .Columns("Fecha_Pago").Hidden = False
                .Columns("Devolucion").Hidden = False
                .Columns("Comentario_Devolucion").Hidden = False
                .Columns("Seleccion").Hidden = False
            End With
            ' Every shown column is read-only except Importe, Fecha_Pago and Seleccion, which get
            ' their own restriction settings.
            Focus.AddGridR(ReceiptGrid, "Fecha", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Importe", zModTipos.TipoRes.Ninguna, , ResCab2)
            Focus.AddGridR(ReceiptGrid, "Transferencia", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Medio_De_Pago", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Desc_MedioPago", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Num_Transferencia", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Pagado", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Fecha_Pago", zModTipos.TipoRes.Ninguna, , ResCab13)
            Focus.AddGridR(ReceiptGrid, "Devolucion", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Comentario_Devolucion", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Seleccion", zModTipos.TipoRes.Ninguna, False)

            ' Edit filters are applied to the whole form only after all columns have been
            ' registered.
            Focus.AsignarFiltrosEdicion(Me)

            With ReceiptGrid.DisplayLayout.Bands(0)
                ' Most captions come from the translation table by key, but the purchase
                ' Fecha_Pago and Num_Transferencia captions are fixed strings.
                .Columns("Medio_De_Pago").Header.Caption = Traducs.Traduc(3808)
                .Columns("Desc_Mediopago").Header.Caption = Traducs.Traduc(3794)
                .Columns("Fecha_Pago").Header.Caption = "Fecha Pago"
                .Columns("Seleccion").Header.Caption = Traducs.Traduc(4039)
                .Columns("Fecha").Header.Caption = Traducs.Traduc(4040)
                .Columns("Num_Transferencia").Header.Caption = "N.Tran."
                .Columns("Devolucion").Header.Caption = Traducs.Traduc(4705)
                .Columns("Comentario_Devolucion").Header.Caption = Traducs.Traduc(4078)

                ' Infragistics mask: {LOC} uses the locale's separators and double:-10.N allows a
                ' sign, up to 10 integer digits and N decimals. With PrecioParaTotal = 2 the mask
                ' is {LOC}{double:-10.2}.
                .Columns("Importe").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"

                .Columns("Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                .Columns("Medio_De_Pago").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

                .Columns("Fecha").Width = 70
                .Columns("Importe").Width = 65
                .Columns("Transferencia").Width = 60
                .Columns("Medio_De_Pago").Width = 50
                .Columns("Desc_MedioPago").Width = 190
                .Columns("Num_Transferencia").Width = 60
                .Columns("Pagado").Width = 60
                .Columns("Fecha_Pago").Width = 85
                .Columns("Devolucion").Width = 40
                .Columns("Comentario_Devolucion").Width = 230
                .Columns("Seleccion").Width = 50

                ' Fixes the on-screen column order from Fecha at 0 to Seleccion at 10, whatever
                ' order the view supplies.
                .Columns("Fecha").Header.VisiblePosition = 0
                .Columns("Importe").Header.VisiblePosition = 1
                .Columns("Transferencia").Header.VisiblePosition = 2
                .Columns("Medio_De_Pago").Header.VisiblePosition = 3
                .Columns("Desc_MedioPago").Header.VisiblePosition = 4
                .Columns("Num_Transferencia").Header.VisiblePosition = 5
                .Columns("Pagado").Header.VisiblePosition = 6
                .Columns("Fecha_Pago").Header.VisiblePosition = 7
                .Columns("Devolucion").Header.VisiblePosition = 8
                .Columns("Comentario_Devolucion").Header.VisiblePosition = 9
                .Columns("Seleccion").Header.VisiblePosition = 10
            End With

        Else
            ' Sales layout follows the same steps as the purchase branch, but it sets no
            ' VisiblePosition, so columns keep the band's own order.
            Focus.AddGrid(ReceiptGrid, zModTipos.TipoRes.GridEditable, ResCab6)
            With ReceiptGrid.DisplayLayout.Bands(0)
                ' Hides all columns before showing the sales set by name, as in the purchase
                ' branch.
                For I As Integer = 0 To .Columns.Count - 1
                    .Columns(I).Hidden = True
                Next
                .Columns("Fecha").Hidden = False
                .Columns("Importe").Hidden = False
                .Columns("Recibo").Hidden = False
                .Columns("Medio_De_Cobro").Hidden = False
                .Columns("Desc_MedioCobro").Hidden = False
                .Columns("Num_Remesa").Hidden = False
                .Columns("Pagado").Hidden = False
                .Columns("Fecha_Pago").Hidden = False
                .Columns("Devolucion").Hidden = False
                .Columns("Comentario_Devolucion").Hidden = False
                .Columns("Seleccionada").Hidden = False
            End With
            ' Only Importe, Fecha_Pago and Seleccionada carry their own settings; every other
            ' shown column is read-only.
            Focus.AddGridR(ReceiptGrid, "Fecha", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Importe", zModTipos.TipoRes.Ninguna, , ResCab2)
            Focus.AddGridR(ReceiptGrid, "Recibo", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Medio_De_Cobro", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Desc_MedioCobro", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Num_Remesa", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Pagado", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Fecha_Pago", zModTipos.TipoRes.Ninguna, , ResCab13)
            Focus.AddGridR(ReceiptGrid, "Devolucion", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Comentario_Devolucion", zModTipos.TipoRes.ColumnaNoEditable)
            Focus.AddGridR(ReceiptGrid, "Seleccionada", zModTipos.TipoRes.Ninguna, False)

            ' Edit filters are applied to the form after the sales columns are registered.
            Focus.AsignarFiltrosEdicion(Me)
            With ReceiptGrid.DisplayLayout.Bands(0)
                .Columns("Medio_De_Cobro").Header.Caption = Traducs.Traduc(3808)
                .Columns("Desc_MedioCobro").Header.Caption = Traducs.Traduc(3794)
                .Columns("Fecha_Pago").Header.Caption = Traducs.Traduc(3810)
                .Columns("Seleccionada").Header.Caption = Traducs.Traduc(4039)
                .Columns("Fecha").Header.Caption = Traducs.Traduc(4040)
                .Columns("Num_Remesa").Header.Caption = Traducs.Traduc(4073)
                .Columns("Devolucion").Header.Caption = Traducs.Traduc(4705)
                .Columns("Comentario_Devolucion").Header.Caption = Traducs.Traduc(4078)

                ' The same amount mask as the purchase branch, built from
                ' zDecimales.PrecioParaTotal.
                .Columns("Importe").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"

                .Columns("Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                .Columns("Medio_De_Cobro").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

                .Columns("Fecha").Width = 70
                .Columns("Importe").Width = 65
                .Columns("Recibo").Width = 60
                .Columns("Medio_De_Cobro").Width = 50
                .Columns("Desc_MedioCobro").Width = 190
                .Columns("Num_Remesa").Width = 60
                .Columns("Pagado").Width = 60
                .Columns("Fecha_Pago").Width = 85
                .Columns("Devolucion").Width = 40
                .Columns("Comentario_Devolucion").Width = 230
                .Columns("Seleccionada").Width = 50

            End With
        End If
    End Sub

#End Region

#Region "Funciones Auxiliares"

    ''' <summary>
    ''' Loads the invoice named by Serie and InvoiceNumberEditor. It returns early, with a message
    ''' and no change to the grid, when the series is blank or the invoice cannot be read. Otherwise
    ''' it copies header and party data into the form and refills the view the grid columns match.
    ''' </summary>
    Private Sub CargarDatos()

        Dim Tablalocal As New zTableAdapter
        Dim Sql As String

        ' The series is trimmed before the check, so a value of only spaces counts as blank.
        If Serie.Text.Trim = "" Then
            zInterCU.MessageBoxOk(Traducs.Traduc(4706), Windows.Forms.MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Compras Then

            ' Leer returns False when no purchase invoice matches; DatosTabla is read only after a
            ' True result.
            If Not LeerBDC.Leer(Serie.Text.Trim, InvoiceNumberEditor.ValueDecimal) Then
                zInterCU.MessageBoxOk(Traducs.Traduc(4707), Windows.Forms.MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim VTer As CapaDatos_Stocks.DsProveedores.ProveedoresRow
            ' The supplier lookup may return Nothing; each field below then falls back to an empty
            ' string instead of failing.
            VTer = ProveedoresDT.Leer(LeerBDC.DatosTabla.Cod_Proveedor)

            Fecha_Factura.Value = LeerBDC.DatosTabla.Fecha_FRA_Prov
            Forma_Pago.Value = LeerBDC.DatosTabla.Forma_De_Pago

            PaymentFormLabel.Text = CapaDatosProcesos.PaymentFormNames.FindPaymentMethod(LeerBDC.DatosTabla.Forma_De_Pago)
            ' In purchase mode the IBAN start, account, NIF and address come from the supplier
            ' record, not from the invoice.
            If Not VTer Is Nothing Then AccountEditor.Text = VTer.Inicio_Cta_IBAN Else AccountEditor.Text = ""
            If Not VTer Is Nothing Then AccountLabel.Text = VTer.Cuenta_Corriente Else AccountLabel.Text = ""
            If Not VTer Is Nothing Then Nif_Cliente.Text = VTer.Nif Else Nif_Cliente.Text = ""
            If Not VTer Is Nothing Then Direccion1_Cliente.Text = VTer.Direccion Else Direccion1_Cliente.Text = ""
            If Not VTer Is Nothing Then Poblacion_Cliente.Text = VTer.Poblacion Else Poblacion_Cliente.Text = ""
            If Not VTer Is Nothing Then CP_Cliente.Text = VTer.Codigo_Postal Else CP_Cliente.Text = ""
            If Not VTer Is Nothing Then Provincia_Cliente.Text = VTer.Provincia Else Provincia_Cliente.Text = ""

            Total_Factura.Value = LeerBDC.DatosTabla.Total_Factura

            Codigo_Cliente.Value = LeerBDC.DatosTabla.Cod_Proveedor
            Nombre_Fiscal.Text = LeerBDC.DatosTabla.Nombre_Proveedor
            Nombre_Comercial.Text = ""
            Direccion2_Cliente.Text = ""

            ' Single quotes in the series are doubled so the literal stays intact. For series A
            ' and number 125 the filter is: Serie = 'A' AND N_FRA = 125 AND Transferencia =
            ' 'True'.
            Sql = "Serie = '" & Serie.Text.Trim.Replace("'", "''") & "' AND N_FRA = " & InvoiceNumberEditor.ValueDecimal & " AND Transferencia = 'True'"
            ' Fills the purchase transfers view with all columns for the rows matching the filter.
            Tablalocal.Fill(DsFacturasC.VistaTransferenciasCompras, "*", "VistaTransferenciasCompras", Sql, "Fecha")

            Dim Row As VistaTransferenciasComprasRow
            Dim Importe As Decimal
            Importe = 0

            ' With no matching rows the loop is skipped and Importe stays 0.
            If DsFacturasC.VistaTransferenciasCompras.Count > 0 Then
                For Each Row In DsFacturasC.VistaTransferenciasCompras.Select()
                    Importe += Row.Importe
                    ' Every loaded row starts unselected, so the user's ticks are the only
                    ' selections.
                    Row.Seleccion = False
                Next
            End If

        Else

            ' Same read-then-check order as the purchase branch: RegistroFactura is used only
            ' after Leer succeeds.
            If Not LeerCBF.Leer(Serie.Text.Trim, InvoiceNumberEditor.ValueDecimal) Then
                zInterCU.MessageBoxOk(Traducs.Traduc(4707), Windows.Forms.MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Fecha_Factura.Value = LeerCBF.RegistroFactura.Fecha_Factura

            Forma_Pago.Value = LeerCBF.RegistroFactura.Forma_Pago
            PaymentFormLabel.Text = CapaDatosProcesos.PaymentFormNames.FindPaymentMethod(LeerCBF.RegistroFactura.Forma_Pago)
            AccountEditor.Text = LeerCBF.RegistroFactura.Inicio_Cta_IBAN
            AccountLabel.Text = LeerCBF.RegistroFactura.Cuenta_Corriente

            ' The sales total shown is Total_A_Liquidar from the invoice record.
            Total_Factura.Value = LeerCBF.RegistroFactura.Total_A_Liquidar

            RemittanceTypeEditor.Value = LeerCBF.RegistroFactura.Tipo_Remesa
            ' The remittance type code is shown in the editor, and its description is read from
            ' TipoRemesaDT for the label.
            RemittanceTypeLabel.Text = TipoRemesaDT.Leer(LeerCBF.RegistroFactura.Tipo_Remesa)

            Codigo_Cliente.Value = LeerCBF.RegistroFactura.Codigo_Cliente
            Nif_Cliente.Text = LeerCBF.RegistroFactura.Nif_Cliente
            Nombre_Comercial.Text = LeerCBF.RegistroFactura.Nombre_Comercial
            Nombre_Fiscal.Text = LeerCBF.RegistroFactura.Nombre_Fiscal
            Direccion1_Cliente.Text = LeerCBF.RegistroFactura.Direccion1_Cliente
            Direccion2_Cliente.Text = LeerCBF.RegistroFactura.Direccion2_Cliente
            Poblacion_Cliente.Text = LeerCBF.RegistroFactura.Poblacion_Cliente
            CP_Cliente.Text = LeerCBF.RegistroFactura.CP_Cliente
            Provincia_Cliente.Text = LeerCBF.RegistroFactura.Provincia_Cliente
            ' When TypeRecibo is 1, the extra Recibo = 'True' condition keeps only receipt rows.
            ' The sales view filters on Num_Factura, while the purchase view filters on N_FRA.
            If TypeRecibo = 1 Then
                Sql = "Serie = '" & Serie.Text.Trim.Replace("'", "''") & "' AND Num_Factura = " & InvoiceNumberEditor.ValueDecimal & " AND Recibo = 'True'"
            Else
                Sql = "Serie = '" & Serie.Text.Trim.Replace("'", "''") & "' AND Num_Factura = " & InvoiceNumberEditor.ValueDecimal
            End If
            ' Refills the SEPA manual-selection view with the rows matching the filter.
            Tablalocal.Fill(ManagementDataSet.VistaSeleccionManualVto_SEPA, "*", "VistaSeleccionManualVto_SEPA", Sql, "Fecha")

            Dim Row As VistaSeleccionManualVto_SEPARow
            Dim Importe As Decimal
            Importe = 0

            If ManagementDataSet.VistaSeleccionManualVto_SEPA.Count > 0 Then
                For Each Row In ManagementDataSet.VistaSeleccionManualVto_SEPA.Select()
                    Importe += Row.Importe
                    ' Clears the sales selection flag on each loaded row, matching the
                    ' Seleccionada column configured in MiGridConfig.
                    Row.Seleccionada = False
                Next

            End If
        End If

    End Sub

#End Region

End Class
