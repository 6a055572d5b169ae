' Shows a dialog that collects up to two dates and up to eight numeric values, as described by a
' SelectorDeDatos. FormatearFormulario must be called after construction and before the user can
' press a button. It stores the selector, shows only the rows whose caption is not Nothing, and
' registers each shown control with Foco. Accepting copies the entered values back into the same
' selector, then checks the date order and that no shown numeric field is blank. Cancel, Escape
' and Alt+F4 all clear the Aceptar flag and close.
Imports CapaRecursos
Imports Traducs

Public Class zFormSelecDatos
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Selector saved by FormatearFormulario; the button handlers read its captions to learn which
    ''' rows are active, and write results and the Aceptar flag back to it, so FormatearFormulario
    ''' has to run before either button is used.
    ''' </summary>
    Private Y As zModTipos.SelectorDeDatos
    ''' <summary>
    ''' Gathers the controls that are actually shown so edit filters and edit mode can be applied to
    ''' them together at the end of FormatearFormulario.
    ''' </summary>
    Private Foco As New zClsFoco

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Gives default texts to the two date labels and both buttons; FormatearFormulario
        ' overwrites the label texts when Caption1 or Caption2 is set.
        TraducirFormulario()
    End Sub
    ''' <summary>
    ''' Each caption acts as the switch for its row: when it is Nothing, the label and control are
    ''' hidden and the control is never added to Foco.
    ''' </summary>
    Public Sub FormatearFormulario(ByRef X As zModTipos.SelectorDeDatos)
        Y = X
        Text = X.Prompt
        Text = X.Title
        If X.Caption1 Is Nothing = False Then
            Label2.Visible = True
            DateTimePicker1.Visible = True
            Label2.Text = X.Caption1
            ' Only visible controls reach Foco, and they are added in row order, dates first and
            ' then numeric fields.
            Foco.Add(DateTimePicker1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        Else
            Label2.Visible = False
            DateTimePicker1.Visible = False
        End If
        If X.Caption2 Is Nothing = False Then
            Label3.Visible = True
            DateTimePicker2.Visible = True
            Label3.Text = X.Caption2
            Foco.Add(DateTimePicker2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        Else
            Label3.Visible = False
            DateTimePicker2.Visible = False
        End If
        If X.Caption3 Is Nothing = False Then
            Label5.Visible = True
            TextBox1.Visible = True
            Label5.Text = X.Caption3
            Foco.Add(TextBox1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            ' The mask is Lon3 repetitions of "n", e.g. Lon3 = 5 gives "nnnnn"; Lon3 = 0 gives an
            ' empty mask, and a negative length makes the String constructor throw. Pre3 becomes
            ' the starting value.
            TextBox1.MaskInput = New String("n"c, X.Lon3)
            TextBox1.ValueDecimal = X.Pre3
        Else
            Label5.Visible = False
            TextBox1.Visible = False
        End If
        If X.Caption4 Is Nothing = False Then
            Label4.Visible = True
            TextBox2.Visible = True
            Label4.Text = X.Caption4
            Foco.Add(TextBox2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox2.MaskInput = New String("n"c, X.Lon4)
            TextBox2.ValueDecimal = X.Pre4
        Else
            Label4.Visible = False
            TextBox2.Visible = False
        End If
        If X.Caption5 Is Nothing = False Then
            Label7.Visible = True
            TextBox4.Visible = True
            Label7.Text = X.Caption5
            Foco.Add(TextBox4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox4.MaskInput = New String("n"c, X.Lon5)
            TextBox4.ValueDecimal = X.Pre5
        Else
            Label7.Visible = False
            TextBox4.Visible = False
        End If
        If X.Caption6 Is Nothing = False Then
            Label6.Visible = True
            TextBox3.Visible = True
            Label6.Text = X.Caption6
            Foco.Add(TextBox3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox3.MaskInput = New String("n"c, X.Lon6)
            TextBox3.ValueDecimal = X.Pre6
        Else
            Label6.Visible = False
            TextBox3.Visible = False
        End If
        If X.Caption7 Is Nothing = False Then
            Label11.Visible = True
            TextBox8.Visible = True
            Label11.Text = X.Caption7
            Foco.Add(TextBox8, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox8.MaskInput = New String("n"c, X.Lon7)
            TextBox8.ValueDecimal = X.Pre7
        Else
            Label11.Visible = False
            TextBox8.Visible = False
        End If
        If X.Caption8 Is Nothing = False Then
            Label10.Visible = True
            TextBox7.Visible = True
            Label10.Text = X.Caption8
            Foco.Add(TextBox7, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox7.MaskInput = New String("n"c, X.Lon8)
            TextBox7.ValueDecimal = X.Pre8
        Else
            Label10.Visible = False
            TextBox7.Visible = False
        End If
        If X.Caption9 Is Nothing = False Then
            Label9.Visible = True
            TextBox6.Visible = True
            Label9.Text = X.Caption9
            Foco.Add(TextBox6, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox6.MaskInput = New String("n"c, X.Lon9)
            TextBox6.ValueDecimal = X.Pre9
        Else
            Label9.Visible = False
            TextBox6.Visible = False
        End If
        If X.Caption10 Is Nothing = False Then
            Label8.Visible = True
            TextBox5.Visible = True
            Label8.Text = X.Caption10
            Foco.Add(TextBox5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            TextBox5.MaskInput = New String("n"c, X.Lon10)
            TextBox5.ValueDecimal = X.Pre10
        Else
            Label8.Visible = False
            TextBox5.Visible = False
        End If
        ' A group box is hidden only when every row inside it is hidden, e.g. with just Caption3
        ' set, GroupBox2 shows while GroupBox1 and GroupBox4 are hidden.
        If X.Caption1 Is Nothing And X.Caption2 Is Nothing Then
            GroupBox1.Visible = False
        Else
            GroupBox1.Visible = True
        End If
        If X.Caption3 Is Nothing And X.Caption4 Is Nothing And X.Caption5 Is Nothing And X.Caption6 Is Nothing Then
            GroupBox2.Visible = False
        Else
            GroupBox2.Visible = True
        End If
        If X.Caption7 Is Nothing And X.Caption8 Is Nothing And X.Caption9 Is Nothing And X.Caption10 Is Nothing Then
            GroupBox4.Visible = False
        Else
            GroupBox4.Visible = True
        End If
        ' Called after all rows are registered, so filters and edit mode cover exactly the visible
        ' controls.
        Foco.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        Foco.AsignarModoEdicion(zModTipos.TipoModoMto.xLibre, True)


    End Sub
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        ' Escape and Alt+F4 also reach this handler, so every way of leaving without accepting
        ' ends with Aceptar False.
        Y.Aceptar = False
        Me.Close()
    End Sub

    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles BtnAceptar.Click
        Dim Vacio = False
        ' Aceptar and the dates are written before validation, so a rejected attempt leaves them
        ' set in Y until the user accepts again or cancels.
        Y.Aceptar = True
        If Y.Caption1 Is Nothing = False Then Y.Date1 = DateTimePicker1.Value
        If Y.Caption2 Is Nothing = False Then Y.Date2 = DateTimePicker2.Value
        ' The order check runs only when both date rows are shown; equal dates pass, but a first
        ' date later than the second shows message 3899 and keeps the form open.
        If Y.Caption1 Is Nothing = False And Y.Caption2 Is Nothing = False Then
            If DateTimePicker1.Value > DateTimePicker2.Value Then
                zInterCU.MessageBoxRENVEREL(Traduc(3899), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        End If
        ' Every visible numeric field is copied before anything is reported, so a single message
        ' covers all blank fields at once.
        If Y.Caption3 Is Nothing = False Then
            Y.Value3 = TextBox1.Text
            If Y.Value3 = "" Then Vacio = True
        End If
        If Y.Caption4 Is Nothing = False Then
            Y.Value4 = TextBox2.Text
            If Y.Value4 = "" Then Vacio = True
        End If
        If Y.Caption5 Is Nothing = False Then
            Y.Value5 = TextBox4.Text
            If Y.Value5 = "" Then Vacio = True
        End If
        If Y.Caption6 Is Nothing = False Then
            Y.Value6 = TextBox3.Text
            If Y.Value6 = "" Then Vacio = True
        End If
        If Y.Caption7 Is Nothing = False Then
            Y.Value7 = TextBox8.Text
            If Y.Value7 = "" Then Vacio = True
        End If
        If Y.Caption8 Is Nothing = False Then
            Y.Value8 = TextBox7.Text
            If Y.Value8 = "" Then Vacio = True
        End If
        If Y.Caption9 Is Nothing = False Then
            Y.Value9 = TextBox6.Text
            If Y.Value9 = "" Then Vacio = True
        End If
        If Y.Caption10 Is Nothing = False Then
            Y.Value10 = TextBox5.Text
            If Y.Value10 = "" Then Vacio = True
        End If
        ' The form closes only after both the date check and the blank check have passed.
        If Vacio = True Then
            zInterCU.MessageBoxRENVEREL(Traduc(4124), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If


        Me.Close()

    End Sub
    Private Sub zFormSelecDatos_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Marking the key as handled and routing it to the cancel handler makes Escape and Alt+F4
        ' clear Aceptar the same way the cancel button does.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            BtnCancelar_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Overridable so that derived forms can supply their own default texts.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        Label2.Text = Traduc(4062)
        Label3.Text = Traduc(4063)
        BtnAceptar.Text = Traduc(575)
        BtnCancelar.Text = Traduc(577)
    End Sub
End Class
