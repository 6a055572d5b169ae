' Lets the caller pick a date from the Kalendario control, optionally limited by a minimum and a
' maximum date. Seleccionar stores the starting date and the limits in the form's fields, sets the
' window style from the title, and calls zInterCU.MostrarFormulario. While the form is open, the
' date-click, cancel and key handlers set FechaSeleccion and CancelarSeleccion and close the form.
' Once MostrarFormulario returns, Seleccionar copies those two fields back to the caller through
' its ByRef parameters.
Imports System.Windows.Forms
Imports Traducs.Traducs

Public Class FormCalendario

    Private FechaSeleccion As Date
    ''' <summary>
    ''' Seleccionar sets this to True before showing the form, so only an accepted date click turns
    ''' it False; any other way of closing reports a cancel.
    ''' </summary>
    Private CancelarSeleccion As Boolean
    Private mFechaMax As Date
    Private mFechaMin As Date
    Private mConFechaMax As Boolean
    Private mConFechaMin As Boolean

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        TraducirFormulario()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub Seleccionar(ByRef Cancel As Boolean, ByRef Fecha As Date, Optional ByVal FechaMin As Object = Nothing, Optional FechaMax As Object = Nothing, Optional Titulo As String = "")
        ' A starting date outside zSQL.FechaMinima to zSQL.FechaMaxima is replaced by today before
        ' it is shown.
        If Fecha < zSQL.FechaMinima OrElse Fecha > zSQL.FechaMaxima Then Fecha = Date.Today

        Kalendario.Fecha = Fecha
        FechaSeleccion = Fecha
        ' Both flags are reset on every call, so a limit from an earlier call never carries over;
        ' a limit is set only when the Object argument actually holds a Date, and Nothing or any
        ' other type leaves that side open.
        mConFechaMax = False
        mConFechaMin = False
        If FechaMax IsNot Nothing AndAlso TypeOf FechaMax Is Date Then
            mConFechaMax = True
            mFechaMax = CDate(FechaMax)
        End If
        If FechaMin IsNot Nothing AndAlso TypeOf FechaMin Is Date Then
            mConFechaMin = True
            mFechaMin = CDate(FechaMin)
        End If

        ' A blank or whitespace-only title gives a borderless window, and any other title gives a
        ' fixed single border with that caption.
        If Titulo.Trim <> "" Then
            Me.Text = Titulo
            Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        CancelarSeleccion = True
        zInterCU.MostrarFormulario(Me, Nothing)

        Cancel = CancelarSeleccion
        ' On cancel, Fecha is overwritten with today rather than left as the caller passed it.
        If Not Cancel Then
            Fecha = FechaSeleccion
        Else
            Fecha = Date.Today
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        CancelarSeleccion = True
        Me.Close()
    End Sub

    Private Sub Kalendario_ClickFecha(Fecha As Date) Handles Kalendario.ClickFecha

        ' The minimum is checked before the maximum and both limits are inclusive: with mFechaMin
        ' on 1 March, clicking 1 March is accepted, while 28 February shows a warning with the
        ' limit date and the form stays open.
        If mConFechaMin AndAlso Fecha < mFechaMin Then
            zInterCU.MessageBoxOk(Traduc(7427) & " " & mFechaMin.ToShortDateString, MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
        ElseIf mConFechaMax AndAlso Fecha > mFechaMax Then
            zInterCU.MessageBoxOk(Traduc(7428) & " " & mFechaMax.ToShortDateString, MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            CancelarSeleccion = False
            FechaSeleccion = Fecha
            Me.Close()
        End If
    End Sub

    Private Sub FormCalendario_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Escape and Alt+F4 both go through the cancel handler, and Handled keeps the key from any
        ' further processing.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt = True) Then
            e.Handled = True
            btnCancelar_Click(sender, e)
        End If
    End Sub

    Protected Sub TraducirFormulario()
        btnCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577))
    End Sub

End Class
