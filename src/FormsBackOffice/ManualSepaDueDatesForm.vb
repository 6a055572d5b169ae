' A modal dialog gathers one hand-entered remittance line: invoice, receipt, customer, amount, due
' date, concept and address. ShowDueDates fills in the amount and customer code, shows the dialog,
' and on OK turns the editor values into a new row in the caller's table. Load runs CargarDatos,
' CargarPie and CargarEventos in that order, then sets pbCargado. The two search buttons open a
' picker bound to a table and copy the chosen row's columns into the editors.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaDatosProcesos
Imports CapaRecursos.Recursos

Imports Infragistics.Win

Partial Public Class ManualSepaDueDatesForm

    Private pbCargado As Boolean = False
    Private dsLineas As DsRemesasSEPA.VistaLineasRemesasDataTable
    ''' <summary>
    ''' Whether the dialog offers Cancel.
    ''' </summary>
    Private bConCancelar As Boolean = True

    Private Sub FormLineasRemesasManual_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CargarDatos()
        Me.CargarPie()
        Me.CargarEventos()

        Me.pbCargado = True
    End Sub

    Private Sub CargarPie()
        ' With the default True for bConCancelar, the Cancel button stays visible.
        Me.CancelButton.Visible = Me.bConCancelar
    End Sub  'CargarPie

    Private Sub CargarDatos()
    End Sub  'CargarDatos

    Private Sub CargarEventos()

        ' The buttons take the accept and cancel looks (colours and images, pressed or not).
        Me.CancelButton.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.Cancelar
        Me.AcceptButton.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.Aceptar

        ' In test mode the editors are prefilled. lsCol and lsVal are parallel 20-entry arrays
        ' paired by position, so "txtImporte.EditorNumerico" receives 10 and
        ' "txtFechaVto.EditorFecha" receives today's date.
        If _MODO_TESTEO Then
            Dim lsCol As String() = {"txtTipoSoporte.CatalogoNumerico", "txtLineaAgrupacion.EditorNumerico", "txtCodBanco.EditorNumerico",
                                     "txtCuenta.EditorNumerico", "txtImporte.EditorNumerico", "txtFechaPres.EditorFecha", "txtNomDeudor.EditorTexto", "txtApelDeudor.EditorTexto",
                                     "txtDirDeudor.EditorTexto", "txtCodPostalDeudor.EditorTexto", "txtPoblacionDeudor.EditorTexto", "txtNIFCIFDeudor.EditorTexto", "txtConcepto1.EditorTexto",
                                     "txtConcepto2.EditorTexto", "txtConcepto3.EditorTexto", "txtConcepto4.EditorTexto", "txtNumFac.EditorTexto", "txtFechaFac.EditorFecha", "txtFechaVto.EditorFecha",
                                     "txtMoneda.EditorNumerico"}
            Dim lsVal As Object() = {1, 0, "0152", "123456789", 10, Date.Now, "NOMBRE DEL DEUDOR", "APELLIDO1 DEUDOR APELLIOD2 DEUDOR",
                                     "DIRECCIÓN DEL DEUDOR", "CP DEL DEUDOR", "POBLACIÓN DEL DEUDOR", "00000000T", "CONCEPTO1", "CONCEPTO2", "CONCEPTO3", "CONCEPTO4", "NUMFAC", Date.Now, Date.Now, 1}
            MDFunciones.zCargarEditoresAutorrellenables(Me.GeneralDataTabPage, lsCol, lsVal)
        End If

    End Sub  'CargarEventos


    Private Sub btnCancelar_Click() Handles CancelButton.Click
        ' The result is set before Dispose so the ShowDialog call in ShowDueDates returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub  'btnCancelar_Click

    Private Sub btnAceptar_Click() Handles AcceptButton.Click
        ' Setting OK here is what lets ShowDueDates go on to build the row.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Sub  'btnAceptar_Click

    Private Sub BuscarCliente_Click(sender As Object, e As EventArgs) Handles SearchCustomerButton.Click
        Dim loRow As DataRow

        ' Using disposes the picker even when the user cancels it.
        Using lofrmBuscarCliente As New zFormBuscador
            lofrmBuscarCliente.EnlaceDatos("Clientes", "Codigo,Nombre_Fiscal")

            ' The customer code and name are copied only on OK; otherwise both editors keep their
            ' previous values.
            If lofrmBuscarCliente.ShowDialog() = Windows.Forms.DialogResult.OK Then
                loRow = lofrmBuscarCliente.RowSeleccionado

                Me.Cliente.Value = loRow("Codigo")
                Me.CustomerNameEditor.Value = loRow("Nombre_Fiscal")
            End If
        End Using

    End Sub  'BuscarCliente_Click

    Private Sub BuscarPoblacion_Click(sender As Object, e As EventArgs) Handles SearchCityButton.Click
        Using lofrmBuscadorPoblacionesGridUnica As New zFormBuscador
            lofrmBuscadorPoblacionesGridUnica.EnlaceDatos("Poblaciones", "Codigo,Poblacion")

            ' Unlike the customer search, this picker is shown with this form as its owner.
            If lofrmBuscadorPoblacionesGridUnica.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Me.HolderPostalCodeEditor.Value = lofrmBuscadorPoblacionesGridUnica.RowSeleccionado("Codigo")
                Me.HolderCityEditor.Value = lofrmBuscadorPoblacionesGridUnica.RowSeleccionado("Poblacion")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Asks for one manual due date of the customer for the amount given; on Accept it is added to
    ''' Vencimientos as a remittance line, on Cancel Salir is set and nothing is added.
    ''' </summary>
    Public Sub ShowDueDates(ByVal Modo As Integer, ByVal Importe As Decimal, ByVal CodigoCliente As Decimal, ByRef Salir As Boolean, ByVal Vencimientos As DsRemesasSEPA.VistaLineasRemesasDataTable)
        ' Keeps a reference to the caller's table, so the row added at the end appears in the
        ' caller's own table.
        dsLineas = Vencimientos
        ' These are only starting values. The row reads the editors back, so if 150 is passed and
        ' the user types 120, Importe is stored as 120.
        Me.AmountEditor.Value = Importe
        Me.Cliente.Value = CodigoCliente
        ' Any result other than OK, including closing the window, sets Salir and adds nothing.
        ' Salir is left untouched on OK, so the caller must start it as False.
        If Me.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Salir = True
            Exit Sub
        End If
        ' The new row has the table's schema but stays detached until AddVistaLineasRemesasRow.
        Dim Fila As DsRemesasSEPA.VistaLineasRemesasRow = dsLineas.NewVistaLineasRemesasRow()
        Fila.Num_Serie = CStr(Me.Serie.Value)
        ' CDec throws InvalidCastException if the editor holds text that is not a number.
        Fila.Num_Factura = CDec(Me.InvoiceNumberEditor.Value)
        Fila.Num_Recibo = CDec(Me.ReceiptNumberEditor.Value)
        Fila.Fecha_Factura = CDate(Me.InvoiceDateEditor.Value)
        Fila.Codigo_Cliente = CDec(Me.Cliente.Value)
        Fila.Nombre_Cliente = CStr(Me.CustomerNameEditor.Value)
        Fila.Importe = CDec(Me.AmountEditor.Value)
        Fila.Fecha_Vto = CDate(Me.DueDateEditor.Value)
        Fila.Concepto_Recibo = CStr(Me.ReceiptConceptEditor.Value)
        Fila.Direccion_Cliente = CStr(Me.HolderAddressEditor.Value)
        Fila.CP_Cliente = CStr(Me.HolderPostalCodeEditor.Value)
        Fila.Poblacion_Cliente = CStr(Me.HolderCityEditor.Value)
        ' Flags the line as entered by hand rather than generated.
        Fila.Apunte_Manual = True
        dsLineas.AddVistaLineasRemesasRow(Fila)
    End Sub

End Class
