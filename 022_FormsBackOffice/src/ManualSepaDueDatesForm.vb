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

    Private Sub FormLineasRemesasManual_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.CargarDatos()
        Me.CargarPie()
        Me.CargarEventos()

        Me.pbCargado = True
    End Sub

    Private Sub CargarPie()
        Me.CancelButton.Visible = Me.bConCancelar
    End Sub  'CargarPie

    Private Sub CargarDatos()
    End Sub  'CargarDatos

    Private Sub CargarEventos()

        ' Each button uses one Appearance object for both its normal and pressed states, so each
        ' pair of lines sets the same instance.
        Me.CancelButton.Appearance.ForeColor = Recursos.BotonCancelar.ForeColor
        Me.CancelButton.PressedAppearance.ForeColor = Recursos.BotonCancelar.ForeColor


        Me.AcceptButton.Appearance.ForeColor = Recursos.BotonAceptar.ForeColor
        Me.AcceptButton.PressedAppearance.ForeColor = Recursos.BotonAceptar.ForeColor

        ' Test-only prefill. Names in lsCol and values in lsVal are paired by position, so both
        ' arrays must keep the same length and order (20 each).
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

        Me.CancelButton.Image = BotonCancelar.Image
        Me.CancelButton.ImagePressed = BotonCancelarPressed.Image

        Me.AcceptButton.Image = BotonAceptar.Image
        Me.AcceptButton.ImagePressed = BotonAceptarPressed.Image

    End Sub  'CargarEventos


    ''' <summary>
    ''' The Cancel result is set before Dispose, in the same order as Accept.
    ''' </summary>
    Private Sub btnCancelar_Click() Handles CancelButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Dispose()
    End Sub  'btnCancelar_Click

    ''' <summary>
    ''' The result is set before Dispose closes the form so the caller sees OK once ShowDialog
    ''' returns. The designer leaves this button's DialogResult at None, so this is the only place
    ''' the result is set.
    ''' </summary>
    Private Sub btnAceptar_Click() Handles AcceptButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Dispose()
    End Sub  'btnAceptar_Click

    Private Sub BuscarCliente_Click(sender As Object, e As EventArgs) Handles SearchCustomerButton.Click
        Dim loRow As DsRegConta.VistaClientesRow

        Dim lofrmBuscarCliente As BuscarCliente = Me.goMant.pFormBuscarCliente()

        lofrmBuscarCliente.ShowDialog()

        ' Any other result leaves the current code and name unchanged.
        If lofrmBuscarCliente.DialogResult = Windows.Forms.DialogResult.OK Then
            loRow = lofrmBuscarCliente.oRowSalida

            Me.Cliente.Value = loRow.CCuenta
            Me.CustomerNameEditor.Value = loRow.ApelCuenta
        End If

    End Sub  'BuscarCliente_Click

    Private Sub BuscarPoblacion_Click(sender As Object, e As EventArgs) Handles SearchCityButton.Click
        Dim lofrmBuscadorPoblacionesGridUnica As BuscadorPoblacionesGridUnica = New BuscadorPoblacionesGridUnica()

        lofrmBuscadorPoblacionesGridUnica.ShowDialog(Me)


        ' Postal code and city are replaced together, and only when the search returns OK.
        If lofrmBuscadorPoblacionesGridUnica.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.HolderPostalCodeEditor.Value = lofrmBuscadorPoblacionesGridUnica.oRowPoblacion.CPostal
            Me.HolderCityEditor.Value = lofrmBuscadorPoblacionesGridUnica.oRowPoblacion.Poblacion
        End If
    End Sub

End Class
