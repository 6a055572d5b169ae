' Shows a modal dialog where the user types a message and sends it to one recipient or to every
' row of a recipients table. Seleccionar is the entry point: it stores the table, lays the form
' out according to the number of rows, shows the dialog, and then copies the results into its
' ByRef arguments. The send buttons fill xSeleccion and xMensaje before closing. The cancel and
' connections buttons set CancelarSeleccion instead. After the dialog closes, the caller may read
' MostrarConexionesDespuesDeCerrar.
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatosCocina

Public Class FormMensajesEmpleadosEnvio
    Private xDestinatarios As DsConfigCocina.DtCoDescDataTable
    Private xMensaje As String
    Private xSeleccion As List(Of Integer)
    Private CancelarSeleccion As Boolean
    Private lBotonesEmpleados As List(Of TellaNoBotonSinFoco)
    ''' <summary>
    ''' Only the connections button sets this, and the caller reads it through the property after
    ''' Seleccionar returns.
    ''' </summary>
    Private _MostrarConexionesDespuesDeCerrar As Boolean = False
    Public ReadOnly Property MostrarConexionesDespuesDeCerrar() As Boolean
        Get
            MostrarConexionesDespuesDeCerrar = _MostrarConexionesDespuesDeCerrar
        End Get
    End Property
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        CapaUtil.ClsAutoScale.escalaFormTPV(Me)
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        xSeleccion = New List(Of Integer)
        ' The list order maps a button's index to a row index, and PonerDestinatarioEnBoton stores
        ' that index in each button's Tag.
        lBotonesEmpleados = New List(Of TellaNoBotonSinFoco) From {BtnDestinatario1, BtnDestinatario2, BtnDestinatario3, BtnDestinatario4, BtnDestinatario5, BtnDestinatario6, BtnDestinatario7, BtnDestinatario8, BtnDestinatario9}
    End Sub
    Public Sub Seleccionar(DestPosibles As DsConfigCocina.DtCoDescDataTable, ByRef Mensaje As String, ByRef DestSeleccionados As List(Of Integer), ByRef Cancel As Boolean)
        CancelarSeleccion = False
        xDestinatarios = DestPosibles
        ' Starts empty, so closing the window without pressing a button counts as cancelled.
        xMensaje = ""
        ConfigurarFormulario()
        ShowDialog()
        Me.Refresh()
        Application.DoEvents()
        ' An empty message also counts as cancelled, so pressing a recipient with a blank text box
        ' leaves the ByRef Mensaje and DestSeleccionados untouched.
        Cancel = CancelarSeleccion Or xMensaje.Length = 0

        If Not Cancel Then
            ' The caller receives the form's own list rather than a copy, so a later send on this
            ' form clears and refills the caller's list too.
            DestSeleccionados = xSeleccion
            Mensaje = xMensaje
        End If
    End Sub
    Private Sub ConfigurarFormulario()
        Dim DR As CapaDatosCocina.DsConfigCocina.DtCoDescRow()
        Dim J As Integer

        TxtMensaje.Text = ""

        ' The unfiltered Select returns the rows in table order, and both send handlers call it
        ' again, so button J always matches row J.
        DR = xDestinatarios.Select
        ' With one recipient the panel is hidden and the width becomes the keyboard panel plus the
        ' same left margin on each side, so the first width assignment is overwritten.
        If DR.Length = 1 Then
            PanelDestinatarios.Visible = False
            Me.Width = PanelTeclado.Width
            Me.Width = 2 * PanelTeclado.Left + PanelTeclado.Width

            BtnEnviarUnico.Text = $"Enviar a {DR(0).Descripcion.Trim}"
            BtnEnviarUnico.Visible = True
        Else
            ' There are only nine buttons. Buttons past the row count receive an empty name and
            ' are hidden, and rows past nine get no button but are still sent by the all button.
            For J = 0 To 8
                If J <= DR.Length - 1 Then
                    PonerDestinatarioEnBoton(J, DR(J).Descripcion.Trim)
                Else
                    PonerDestinatarioEnBoton(J, "")
                End If
            Next

            If DR.Length <= 4 Then
                PanelDestinatarios.Height = PanelTeclado.Height
                PanelCancelar.Width = PanelDestinatarios.Right - PanelCancelar.Left

            ElseIf DR.Length <= 6 Then
                PanelDestinatarios.Height = PanelCancelar.Bottom - PanelDestinatarios.Top
            Else
                'el alto mínimo de panel Destinatarios
                PanelDestinatarios.Height = (25 + DR.Length * (BtnDestinatario1.Height + 5)) + 10 + BtnDestinatarioTodos.Height + 8
                'Modificamos si es necesario el panel Cancelar
                J = PanelDestinatarios.Bottom - PanelCancelar.Bottom
                ' J is the gap between the two panel bottoms. A gap under 5 only nudges controls a
                ' few pixels. Otherwise the gap is split into fifths, e.g. J = 23 gives Floor(4.6)
                ' = 4, so the text moves 4, the keyboard 8, the cancel panel grows 8 and is
                ' bottom-aligned. A gap of -23 floors to -5.
                If Math.Abs(J) < 5 Then
                    TxtMensaje.Top += 1
                    Teclado.Top += 2
                    PanelTeclado.Height += 2
                    PanelCancelar.Top += 3
                    BtnCancelar.Top += 1
                    PanelCancelar.Height += 2
                Else
                    'En principio dividimos en 5 lo que hay que mover
                    J = Math.Floor(J / 5)
                    TxtMensaje.Top += J
                    Teclado.Top += 2 * J
                    PanelTeclado.Height += 2 * J
                    BtnCancelar.Top += 1 * J
                    PanelCancelar.Height += 2 * J
                    PanelCancelar.Top = PanelDestinatarios.Bottom - PanelCancelar.Height
                End If
            End If

            BtnDestinatarioTodos.Visible = True
            ' Keeps the all button 8 pixels above the bottom of the resized panel.
            BtnDestinatarioTodos.Top = PanelDestinatarios.Height - BtnDestinatarioTodos.Height - 8
            BtnEnviarUnico.Visible = False
            BtnCancelar.Left = (PanelCancelar.Width - BtnCancelar.Width) / 2
        End If

        'El formuario
        Me.Height = PanelCancelar.Bottom + CaptionBarHeight + 12
        ' The form height follows the cancel panel's bottom plus the caption bar, and both
        ' dimensions get a 12-pixel margin.
        Me.Width = Me.Width + 12
    End Sub
    Private Sub PonerDestinatarioEnBoton(NumBoton As Integer, Nombre As String)

        ' An empty name hides the button, and the Tag keeps the row index that BtnEnviar_Click
        ' reads.
        lBotonesEmpleados.Item(NumBoton).Visible = (Nombre.Length > 0)
        lBotonesEmpleados.Item(NumBoton).Text = Nombre
        lBotonesEmpleados.Item(NumBoton).Tag = NumBoton

    End Sub

    Private Sub FormTpvMensajesHandy_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is marked as handled, while Escape goes through the same path as the cancel
        ' button.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            BtnCancelar_Click(sender, e)
        End If
    End Sub
 
    Private Sub BtnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCancelar.Click
        CancelarSeleccion = True
        Me.Close()
    End Sub

    Private Sub BtnEnviar_Click(sender As Object, e As EventArgs) Handles BtnEnviarUnico.Click, BtnDestinatario1.Click, BtnDestinatario2.Click, BtnDestinatario3.Click, BtnDestinatario4.Click, BtnDestinatario5.Click, BtnDestinatario6.Click, BtnDestinatario7.Click, BtnDestinatario8.Click, BtnDestinatario9.Click
        Dim cBoton As Control = sender
        xSeleccion.Clear()
        ' The button's Tag indexes the rows of a fresh Select, so exactly one code is selected.
        xSeleccion.Add(CType(xDestinatarios.Select()(CInt(cBoton.Tag)), CapaDatosCocina.DsConfigCocina.DtCoDescRow).Codigo)
        xMensaje = TxtMensaje.Text
        Me.Close()
    End Sub
    Private Sub BtnEnviarTodos_Click(sender As Object, e As EventArgs) Handles BtnDestinatarioTodos.Click
        xSeleccion.Clear()
        ' Every row is sent, including any that had no button.
        For Each DR As CapaDatosCocina.DsConfigCocina.DtCoDescRow In xDestinatarios.Select
            xSeleccion.Add(DR.Codigo)
        Next
        xMensaje = TxtMensaje.Text
        Me.Close()
    End Sub
    Private Sub VerConexionesTellaNoBotonSinFoco_Click(sender As Object, e As EventArgs) Handles VerConexionesTellaNoBotonSinFoco.Click
        ' Counts as a cancel so the caller receives Cancel = True, and also sets the flag the
        ' caller checks afterwards.
        CancelarSeleccion = True
        _MostrarConexionesDespuesDeCerrar = True
        Me.Close()
    End Sub
End Class
