' Builds a report parameter dialog at run time: Seleccionar adds a label, a value field and picker
' buttons for each interval bound and each condition, shows the form only when Intervalos or
' Condiciones is set, and reports whether the user cancelled. Each field's Tag holds its parameter
' and each button's Tag holds its field, so a click can find the parameter, ask
' PedirValorParametro for a value and copy it back into the field.
Imports CapaRecursos

Public Class zFormParametrosListados

    ''' <summary>
    ''' Evento para preguntar al formulario si puede aceptar.
    ''' </summary>
    Event AceptarCllick()
    Event CancelarClick()

    ''' <summary>
    ''' Set by the two buttons before the form closes and read by Seleccionar after
    ''' zInterCU.MostrarFormulario.
    ''' </summary>
    Private AccionCancelar As Boolean

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        TraducirFormulario()
    End Sub

    Public Sub Seleccionar(Listado As zClsListado, ByRef Cancelar As Boolean)
        Dim MostrarFormulario = False
        Me.lblTituloListado.Text = Listado.TituloListado
        Const y0 = 20
        ' y0 (20) is used as the left x: intervals put the start bound at x = 20 and the end bound
        ' at x = 450 on one row; rows start at y = 60 and step 50, so the second row sits at y =
        ' 110.
        Dim x0 = 450
        Dim y = 60
        Const dy = 50

        If Listado.Intervalos IsNot Nothing Then
            MostrarFormulario = True
            For Each Intervalo In Listado.Intervalos
                AddControl(Intervalo.ParamIni, y0, y)
                AddControl(Intervalo.ParamFin, x0, y)
                y += dy
            Next
        End If

        If Listado.Condiciones IsNot Nothing Then
            MostrarFormulario = True
            For Each Condicion In Listado.Condiciones
                ' Conditions get a 630-pixel label area, so the field starts at x = 650 and the
                ' button at 750; for an interval start bound the field is at 220 and the button at
                ' 320.
                AddControl(Condicion.Param, y0, y, 630)
                y += dy
            Next
        End If

        If MostrarFormulario Then
            zInterCU.MostrarFormulario(Me, Nothing)
            ' Closing the form any way other than Cancel leaves AccionCancelar False, so it counts
            ' as accepted.
            Cancelar = AccionCancelar
        Else
            Cancelar = False
        End If

    End Sub

    Private Sub BotonAceptar_Click(sender As Object, e As EventArgs) Handles BotonAceptar.Click
        AccionCancelar = False
        Me.Close()
        RaiseEvent AceptarCllick()
    End Sub

    Private Sub BotonCancelar_Click(sender As Object, e As EventArgs) Handles BotonCancelar.Click
        AccionCancelar = True
        Me.Close()
        RaiseEvent CancelarClick()
    End Sub

    Private Sub AddControl(param As zClsListado.ClsParametro, x As Integer, y As Integer, Optional AnchoLabel As Integer = 200)

        Dim m0 = New Label With {
                    .Left = x, .Top = y,
                    .Text = param.Texto,
                    .Font = New Font("Arial", 9, FontStyle.Bold),
                    .AutoSize = True,
                    .MinimumSize = (New Size(0, 25)),
                    .MaximumSize = (New Size(AnchoLabel - 10, 100)),
                    .TextAlign = ContentAlignment.MiddleLeft
                }

        Panel1.Controls.Add(m0)
        m0.Visible = True

        Dim Campo As New TellaNoLabelFormat With {.Left = x + AnchoLabel, .Top = y}
        ' A date parameter whose value is at or beyond the zSQL minimum or maximum is reset to
        ' today before display; AndAlso means CDate is only evaluated for date types.
        If (zClsListado.PedirValorParametro.Instancia.EsFecha(param.Tipo)) _
            AndAlso (CDate(param.Valor) <= zSQL.FechaMinima OrElse CDate(param.Valor) >= zSQL.FechaMaxima()) Then
            param.Valor = Date.Today()
        End If


        Campo.Value = param.Valor
        Campo.Tag = param
        Panel1.Controls.Add(Campo)
        Campo.Visible = True
        Campo.Font = New Font("Arial", 9, FontStyle.Bold)
        Campo.Height = m0.Height
        Campo.TextAlign = ContentAlignment.MiddleLeft

        Dim bx = x + AnchoLabel + 100
        Dim bdy = m0.Height
        ' bdy equals m0.Height, so By always equals y and buttons share the label's row and
        ' height.
        Dim By = y + (bdy - m0.Height) * -1

        ' Basic types get one 100-wide "..." button; others get a 50-wide ">>>" general picker and
        ' a 50-wide "..." basic picker beside it.
        If param.EsTipoBasico Then
            zAddBoton(Campo, param, True, bx, By, 100, bdy)
        Else
            zAddBoton(Campo, param, False, bx, By, 50, bdy)
            zAddBoton(Campo, param, True, bx + 50, By, 50, bdy)
        End If

    End Sub

    Private Sub zAddBoton(Campo As TellaNoLabelFormat, param As zClsListado.ClsParametro, EsTipoBasico As Boolean, x As Integer, y As Integer, dx As Integer, dy As Integer)

        Dim Boton As New Button With {
            .Width = dx,
            .Left = x,
            .Top = y,
            .Text = "",
            .UseVisualStyleBackColor = True,
            .AutoSize = False,
            .Height = dy,
            .Font = New Font("Arial", 9, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleCenter
        }

        ' Locked parameters still get a disabled, text-less button with no click handler.
        If Not param.BloquearEdicion Then
            If EsTipoBasico Then
                Boton.Text = "..."
                Boton.TextAlign = ContentAlignment.TopCenter
                AddHandler Boton.Click, New EventHandler(AddressOf zEventoBotonPedirDatosBasico)
            Else
                Boton.Text = ">>>"
                AddHandler Boton.Click, New EventHandler(AddressOf zEventoBotonPedirDatosGeneral)
            End If
        Else
            Boton.Enabled = False
        End If

        Boton.Tag = Campo
        Panel1.Controls.Add(Boton)
        Boton.Visible = True

    End Sub

    Private Sub zEventoBotonPedirDatosGeneral(sender As Object, e As EventArgs)
        zGestionaEventoBotonPedirDatos(sender, False)
    End Sub

    Private Sub zEventoBotonPedirDatosBasico(sender As Object, e As EventArgs)
        zGestionaEventoBotonPedirDatos(sender, True)
    End Sub

    Private Sub zGestionaEventoBotonPedirDatos(sender As Object, ForzarModoBasico As Boolean)

        ' The button's Tag gives the field and the field's Tag gives the parameter, as set in
        ' zAddBoton and AddControl.
        Dim Campo = DirectCast(DirectCast(sender, Control).Tag, TellaNoLabelFormat)
        Dim param As zClsListado.ClsParametro = DirectCast(Campo.Tag, zClsListado.ClsParametro)

        PedirDatos(param, ForzarModoBasico)
        ' The field is reloaded from param.Valor after PedirValor returns, so any change made to
        ' the parameter shows up.
        Campo.Value = param.Valor

    End Sub

    Private Sub PedirDatos(Param As zClsListado.ClsParametro, ForzarModoBasico As Boolean)
        zClsListado.PedirValorParametro.Instancia.PedirValor(Param.Tipo, Param, ForzarModoBasico)
    End Sub

    Private Sub zFormParametrosListados_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
        End If
    End Sub

    Protected Overridable Sub TraducirFormulario()

        BotonAceptar.Text = Traducs.Traducs.Traduc(575)               'Aceptar
        BotonCancelar.Text = Traducs.Traducs.Traduc(577)              'Cancelar

        Me.Text = Traducs.Traducs.Traduc(1652)                        'PARÁMETROS DE SELECCIÓN

    End Sub


End Class
