' A text editor built on the Infragistics UltraTextEditor that starts with white backgrounds,
' places the caret on entry by a mode field and the text alignment, and inserts line breaks on
' Enter when multiline. Entering edit mode records the starting text and clears a modified flag,
' which ValueChanged sets again. If the flag is set on leaving edit mode but the text equals the
' starting text and bindings exist, every binding is set to never write back, and OnValidated
' returns them to writing on validation. Appearance and back colour are serialised only when they
' differ from these white defaults.
Imports Infragistics.Win.UltraWinEditors

<System.ComponentModel.DefaultBindingProperty("Value")>
Public Class TellaNoEditorTexto
    Inherits UltraTextEditor

    ''' <summary>
    ''' 0 collapses the selection on entry, and 1 selects all single-line text or puts a multiline
    ''' caret at the start. Nothing here changes the initial 1.
    ''' </summary>
    Private ModoEntrarControl As Integer = 1
    ''' <summary>
    ''' Text captured when edit mode begins, compared with Text when edit mode ends.
    ''' </summary>
    Private sStringInicial As String
    ''' <summary>
    ''' Set by any value change during an edit, even one later undone.
    ''' </summary>
    Private mModificadoEdicion As Boolean
    ''' <summary>
    ''' True while bindings are held at Never, waiting for OnValidated to restore them.
    ''' </summary>
    Private mRestaurarDataBinding As Boolean

    Public Sub New()
        MyBase.New()
        ' The resets give a new control the white colours that the ShouldSerialize functions treat
        ' as default.
        Call ResetBackColor()
        Call ResetAppearance()
    End Sub
#Region " EXTENDER EVENTOS INFRAGISTICS "
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        MyBase.OnEnter(e)
        ' The selection is only adjusted while in edit mode.
        If Not Me.IsInEditMode Then Exit Sub
        If ModoEntrarControl = 0 Then
            Me.SelectionLength = 0
            ' Right-aligned text gets the caret at the end, so with "123" SelectionStart becomes
            ' 3.
            If Me.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                Me.SelectionStart = Me.Text.Length
            Else
                Me.SelectionStart = 0
            End If
        End If
        If ModoEntrarControl = 1 Then
            If Not Me.Multiline Then
                Me.SelectionStart = 0
                Me.SelectAll()
                ' An empty selection after SelectAll means there was no text to select.
                If Me.SelectedText = "" Then
                    Me.SelectionLength = 0
                    If Me.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                        Me.SelectionStart = Me.Text.Length
                    End If
                End If
            Else
                Me.SelectionStart = 0
                Me.SelectionLength = 0
            End If
        End If
    End Sub
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        '# Si MultiLinea y Activado el Enter...
        If Not e.SuppressKeyPress AndAlso e.KeyCode = Keys.Enter AndAlso Me.Multiline AndAlso Me.SelectionLength = 0 AndAlso Me.SelectionStart > 0 Then
            ' The handling needs an empty selection and a caret past position 0, so Enter at the
            ' very start or over a selection goes to the base.
            Dim s As Integer = Me.SelectionStart
            Me.Text = Me.Text.Insert(s, vbCrLf)
            ' Replacing Text moves the caret, so it is placed after the two vbCrLf characters: a
            ' caret at 5 ends at 7.
            Me.SelectionStart = s + 2
            ' Suppressing the key stops the base from handling the same Enter again.
            e.SuppressKeyPress = True
        End If
        MyBase.OnKeyDown(e)
    End Sub
    Protected Overrides Sub FireBeforeEnterEditMode(e As System.ComponentModel.CancelEventArgs)
        ' Captured before the base raises its event, so it holds the text shown when editing
        ' began.
        Me.sStringInicial = Me.Text
        Me.mModificadoEdicion = False
        Me.mRestaurarDataBinding = False
        MyBase.FireBeforeEnterEditMode(e)
    End Sub
    Protected Overrides Sub FireBeforeExitEditMode(e As Infragistics.Win.BeforeExitEditModeEventArgs)
        ' The null checks guard the comparison, and nothing is switched when the control has no
        ' bindings.
        If Me.mModificadoEdicion AndAlso (Me.sStringInicial IsNot Nothing AndAlso Me.Text IsNot Nothing) AndAlso (sStringInicial = Me.Text AndAlso Me.DataBindings.Count > 0) Then
            'AÑADIDO PORQUE SI LA CADENA A TIPO HORA VA A "(Nada)" ENTONCES AL ENTRAR EN EDICION SE MODIFICA EL VALOR
            Me.mModificadoEdicion = False
            Me.mRestaurarDataBinding = True
            ' Never keeps the binding from writing the unchanged text back during the validation
            ' that follows.
            For i As Integer = 0 To Me.DataBindings.Count - 1
                Me.DataBindings(i).DataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.Never
            Next
        End If
        MyBase.FireBeforeExitEditMode(e)
    End Sub
    Protected Overrides Sub OnValueChanged(ByVal sender As Object, ByVal args As System.EventArgs)
        Me.mModificadoEdicion = True
        MyBase.OnValueChanged(sender, args)
    End Sub
    Protected Overrides Sub OnValidated(e As EventArgs)
        MyBase.OnValidated(e)
        ' The flag is cleared before the loop, so the restore runs once per switch.
        If Me.mRestaurarDataBinding Then
            Me.mRestaurarDataBinding = False
            For i As Integer = 0 To Me.DataBindings.Count - 1
                Me.DataBindings(i).DataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.OnValidation
            Next
        End If
    End Sub
#End Region
#Region " EXTENDER PROPIEDADES INFRAGISTICS "
    Public Overrides Property Value As Object
        Get
            ' The getter reads textValue, while the setter goes through the base Value.
            Return Me.textValue
        End Get
        Set(value As Object)
            MyBase.Value = value
        End Set
    End Property
    Public Shadows Property Appearance As Infragistics.Win.AppearanceBase
        Get
            Return MyBase.Appearance
        End Get
        Set(value As Infragistics.Win.AppearanceBase)
            MyBase.Appearance = value
        End Set
    End Property
    Protected Sub ResetAppearance()
        MyBase.ResetAppearance()
        ' Both enabled and disabled backgrounds default to white.
        Me.Appearance.BackColor = Color.White
        Me.Appearance.BackColorDisabled = Color.White
    End Sub
    ''' <summary>
    ''' True as soon as one property differs from the defaults, for example only TextHAlign set to
    ''' Right.
    ''' </summary>
    Protected Function ShouldSerializeAppearance() As Boolean
        If Me.Appearance Is Nothing Then
            Return False
        End If
        If Me.Appearance.BackColor <> Color.White Then
            Return True
        End If
        If Me.Appearance.BackColorDisabled <> Color.White Then
            Return True
        End If
        If Me.Appearance.ForeColor <> Color.Empty Then
            Return True
        End If
        If Me.Appearance.ForeColorDisabled <> Color.Empty Then
            Return True
        End If
        If Me.Appearance.ShouldSerializeFontData Then
            Return True
        End If
        If Me.Appearance.TextHAlign <> Infragistics.Win.HAlign.Default Then
            Return True
        End If
        If Me.Appearance.TextVAlign <> Infragistics.Win.VAlign.Default Then
            Return True
        End If
        Return False
    End Function
    Public Shadows Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            MyBase.BackColor = Value
        End Set
    End Property
    Protected Sub ResetBackColor()
        MyBase.BackColor = Color.White
    End Sub
    Protected Function ShouldSerializeBackColor() As Boolean
        ' White counts as the default, matching ResetBackColor, so only other colours are written.
        If MyBase.BackColor = Color.White Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Puts the bindings of every text editor inside a container back to writing on validation,
    ''' the mode an edit leaves them in (see OnValidated).
    ''' </summary>
    Public Shared Sub InicializarDataBinding(ByVal Contenedor As Control)
        For Each C As Control In Contenedor.Controls
            If TypeOf C Is TellaNoEditorTexto Then
                For Each B As Binding In C.DataBindings
                    B.DataSourceUpdateMode = System.Windows.Forms.DataSourceUpdateMode.OnValidation
                Next
            End If
            ' Every child is recursed into, so editors nested in containers at any depth are
            ' reached.
            InicializarDataBinding(C)
        Next
    End Sub
#End Region
#Region "DISPOSE"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' zLiberarRecursos runs only on the first call, and later calls go straight to the base.
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)

    End Sub
    Private Sub zLiberarRecursos()
        ' Clears the bindings, then disposes the Appearance and sets it to Nothing.
        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If
        If Me.Appearance IsNot Nothing Then
            Me.Appearance.Dispose()
            Me.Appearance = Nothing
        End If
    End Sub
#End Region
End Class
