' Shows a dialog where the user picks a square size and a count of stools to insert, previewing
' one stool inside the SalonDemo control. The trackbar drives the size: each change resizes the
' preview stool and repaints it, and the plus/minus buttons move the trackbar within its limits.
' The count sits in a masked edit, set to 1 on load, and can be filled from the calculator control
' after checks. Callers read zTabureteTamanyo and zTaburetesAInsertar once the dialog closes with
' OK. Translation of texts runs in the constructor, after InitializeComponent has created the
' controls.
Option Strict On
Option Explicit On
Option Infer Off

Imports CapaUtil.zModTiposTPV

Public Class FormDefinirTaburetes

    Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        '// Traducir los controles de este formulario
        Me.TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Preview stool, added to SalonDemo on load, whose size always follows the trackbar.
    ''' </summary>
    Private TabureteDemo As New Taburete

#Region "PROPIEDADES"
    <System.ComponentModel.Category("MIRETO")> _
    Public ReadOnly Property zTabureteTamanyo() As System.Drawing.Size
        Get
            ' Both sides take the trackbar value, so the size is always square; a value of 40
            ' gives 40x40.
            Return New System.Drawing.Size(Me.TrackBarTamanyo.Value, Me.TrackBarTamanyo.Value)
        End Get
    End Property
    <System.ComponentModel.Category("MIRETO")> _
    Public ReadOnly Property zTaburetesAInsertar() As Integer
        Get
            Return CType((Me.UltraMaskedEditNumTaburetes.Value), Integer)
        End Get
    End Property

#End Region

#Region "MÉTODOS PRIVADOS"
#Region "Evento Clientes"

#Region "Controles de esta Ventana"
    Private Sub TrackBarTamanyo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarTamanyo.ValueChanged
        ' Keeps the preview equal to what zTabureteTamanyo will return.
        Me.TabureteDemo.Size = New System.Drawing.Size(Me.TrackBarTamanyo.Value, Me.TrackBarTamanyo.Value)

        Me.SalonDemo.Refresh()
        Me.TabureteDemo.Refresh()
    End Sub

    Private Sub ZBotonMasTamanyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZBotonMasTamanyo.Click
        ' Checking before stepping keeps the TrackBar from throwing ArgumentOutOfRangeException;
        ' with value 95, SmallChange 10 and Maximum 100 nothing changes.
        If Me.TrackBarTamanyo.Value + Me.TrackBarTamanyo.SmallChange <= Me.TrackBarTamanyo.Maximum Then
            Me.TrackBarTamanyo.Value += Me.TrackBarTamanyo.SmallChange
        End If
    End Sub

    Private Sub ZBotonMenosTamanyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZBotonMenosTamanyo.Click
        ' Same bound check against Minimum for the downward step.
        If Me.TrackBarTamanyo.Value - Me.TrackBarTamanyo.SmallChange >= Me.TrackBarTamanyo.Minimum Then
            Me.TrackBarTamanyo.Value -= Me.TrackBarTamanyo.SmallChange
        End If
    End Sub

    Private Sub FormDefinirTaburetes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load applies the current trackbar value itself, since ValueChanged only fires on later
        ' changes.
        Me.TabureteDemo.Size = New System.Drawing.Size(Me.TrackBarTamanyo.Value, Me.TrackBarTamanyo.Value)
        Me.UltraMaskedEditNumTaburetes.Value = 1

        Me.SalonDemo.zModoEdicion = False
        Me.SalonDemo.Controls.Add(Me.TabureteDemo)
        ' Centres the preview: a 200x150 room and a 40x40 stool give a location of (80,55).
        Me.TabureteDemo.Location = New Point(CInt((Me.SalonDemo.Width - Me.TabureteDemo.Width) / 2), CInt((Me.SalonDemo.Height - Me.TabureteDemo.Height) / 2))
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt = True And e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

    Private Sub ZBotonCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZBotonCancelar.Click
        '// Cancelar
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ZBotonAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZBotonAceptar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ZBotonMostrarNumTaburetes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ZBotonMostrarNumTaburetes.Click
        ' An empty calculator display leaves the count untouched.
        If Not String.IsNullOrEmpty(Me.zCalculadora1.LabCal) Then
            ' Longer than two characters is rejected before parsing, which caps accepted counts at
            ' 99.
            If Me.zCalculadora1.LabCal.Length > 2 Then
                Call zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(7142).ToUpper, MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            Dim nAux As Integer
            If Not Integer.TryParse(Me.zCalculadora1.LabCal, nAux) Then
                Call zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(3451), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            ' A parsed zero or negative count is rejected; "0" parses but only shows the message.
            If nAux < 1 Then
                Call zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(7143).ToUpper, MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            ' The display is cleared only on success, so rejected input stays visible for
            ' correction.
            Me.UltraMaskedEditNumTaburetes.Value = Me.zCalculadora1.LabCal
            Me.zCalculadora1.LabCal = ""
        End If

    End Sub
#End Region

#End Region

#End Region

#Region "MÉTODOS PROTEGIDOS"
    ''' <summary>
    ''' Runs from the constructor, so every caption is set before the form is shown.
    ''' </summary>
    Protected Sub TraducirFormulario()
        Me.Text = Traducs.Traducs.Traduc(7140).ToUpper
        Me.GroupBox1.Text = Traducs.Traducs.Traduc(3063).ToUpper
        Me.Label1.Text = Traducs.Traducs.Traduc(7141)
        Me.ZBotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(575))
        Me.ZBotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(577))
        Me.GroupBox3.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(2250))
    End Sub
#End Region


End Class
