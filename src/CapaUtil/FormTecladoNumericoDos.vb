' Shows a modal numeric keypad and returns the typed number to the caller. Seleccionar resets the
' result fields, sets up the Calculadora control and shows the form. It then turns the stored text
' into the caller's ByRef values. The three buttons, and the Enter and Escape keys through
' KeyDown, each set SeleccionNumero, CancelarSeleccion and nSiguienteCodigo before hiding the
' form. Those fields are the only link between the handlers and Seleccionar.
Imports Traducs.Traducs

Public Class FormTecladoNumericoDos
    Private SeleccionNumero As String
    Private CancelarSeleccion As Boolean
    Dim nSiguienteCodigo As Boolean
    Private Teclado As String = ""
    Public Sub New()
        InitializeComponent()

        'Traducir los Controles del formulario
        TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Numero, Cancel and SiguienteCodigo are outputs only. ValorInicial becomes the keypad's
    ''' starting text, and a blank Titulo keeps the form's current caption.
    ''' </summary>
    Public Sub Seleccionar(ByRef Numero As Decimal, ByRef Cancel As Boolean, ByVal ValorInicial As String, ByVal Titulo As String, ByRef SiguienteCodigo As Boolean)

        ' These resets are needed because the form instance may be reused. Without them a previous
        ' call's values would leak into this one.
        SeleccionNumero = ""
        CancelarSeleccion = False
        nSiguienteCodigo = False

        ' ''Configurar el control de los Números
        ' ''===================================
        Calculadora.CerosALaIzquierda = True
        ' ''Preparar los parámetros
        ' ''------------------------
        If Titulo.Trim <> "" Then Me.Text = Titulo.Trim

        ' ''Asignar los estilos
        ' ''--------------------
        Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales

        ' ''Si estaba activado se desactiva y, si estaba desactivado se activa
        ' ''-------------------------------------------------------------------
        Calculadora.CerosALaIzquierda = Not Calculadora.CerosALaIzquierda
        Calculadora.PasswordChar = Nothing
        Calculadora.LabCal = ValorInicial.Trim()

        ' The values read below are the ones the button handlers stored before hiding the form.
        zInterCU.MostrarFormulario(Me, Nothing)

        ' Only Aceptar stores text. After Cancelar or SiguienteCodigo the text is still "", so the
        ' parse fails and Numero comes back as 0.
        Decimal.TryParse(SeleccionNumero, Numero)
        SiguienteCodigo = nSiguienteCodigo

        Cancel = CancelarSeleccion
    End Sub

    Private Sub FormTpvTecladoNumerico_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' When BtnCancelar is hidden, the key is only marked handled. None of the checks below
        ' match Escape or F4, so nothing else happens.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            If BtnCancelar.Visible Then BtnCancelar_Click(sender, e) : Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then BtnAceptar_Click(sender, e) : Exit Sub

        If e.KeyCode = Keys.NumPad0 OrElse e.KeyCode = Keys.D0 Then Calculadora.Pulsar0()
        If e.KeyCode = Keys.NumPad1 OrElse e.KeyCode = Keys.D1 Then Calculadora.Pulsar1()
        If e.KeyCode = Keys.NumPad2 OrElse e.KeyCode = Keys.D2 Then Calculadora.Pulsar2()
        If e.KeyCode = Keys.NumPad3 OrElse e.KeyCode = Keys.D3 Then Calculadora.Pulsar3()
        If e.KeyCode = Keys.NumPad4 OrElse e.KeyCode = Keys.D4 Then Calculadora.Pulsar4()
        If e.KeyCode = Keys.NumPad5 OrElse e.KeyCode = Keys.D5 Then Calculadora.Pulsar5()
        If e.KeyCode = Keys.NumPad6 OrElse e.KeyCode = Keys.D6 Then Calculadora.Pulsar6()
        If e.KeyCode = Keys.NumPad7 OrElse e.KeyCode = Keys.D7 Then Calculadora.Pulsar7()
        If e.KeyCode = Keys.NumPad8 OrElse e.KeyCode = Keys.D8 Then Calculadora.Pulsar8()
        If e.KeyCode = Keys.NumPad9 OrElse e.KeyCode = Keys.D9 Then Calculadora.Pulsar9()

        If e.KeyCode = Keys.Back Then Calculadora.PulsarBS()

        ' The comma and numpad decimal keys always send a point. The period key does so only in
        ' the SimpleCuadrado style, which means it is ignored in the no-decimals style that
        ' Seleccionar sets.
        If e.KeyCode = Keys.Decimal _
           OrElse e.KeyCode = Keys.Oemcomma _
           OrElse (e.KeyCode = Keys.OemPeriod AndAlso Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadrado) Then Calculadora.PulsarPunto()

        ' The E key maps to PulsarC only in the no-decimals style.
        If e.KeyCode = Keys.E AndAlso Calculadora.EstiloVisual = zCalculadora.TipoEstiloVisual.SimpleCuadradoSinDecimales Then Calculadora.PulsarC()

    End Sub

    Private Sub FormTpvTecladoNumerico_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        SeleccionNumero = Calculadora.LabCal
        CancelarSeleccion = False
        ' Accepting always clears the next-code request, even if it was set earlier during the
        ' same display.
        nSiguienteCodigo = False
        Me.Hide()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        CancelarSeleccion = True
        nSiguienteCodigo = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Leaves SeleccionNumero as "", so the caller gets Numero = 0 together with SiguienteCodigo =
    ''' True.
    ''' </summary>
    Private Sub BtnSiguienteCodigo_Click(sender As Object, e As EventArgs) Handles BtnSiguienteCodigo.Click
        CancelarSeleccion = False
        nSiguienteCodigo = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This is overridable so a subclass can replace the captions. The third caption is a fixed
    ''' literal and does not go through Traduc.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        BtnAceptar.Text = Traduc(575)
        BtnCancelar.Text = Traduc(577)
        BtnSiguienteCodigo.Text = "Siguiente Código Disponible"
    End Sub
End Class
