Imports System.ComponentModel

''' <summary>
''' The bound ValueShared holds several fields joined by ValueSharedSeparator; this control
''' shows and edits only the field at ValueSharedIndex. Example: "a|b|c" with index 1 shows "b",
''' and typing "x" stores "a|x|c".
''' </summary>
<DefaultBindingProperty("ValueShared")>
Public Class TellaNoEditorTextoShared
    Inherits Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Only 0 and 1 have behaviour in OnEnter; any other value leaves the caret where the base
    ''' puts it.
    ''' </summary>
    Private ModoEntrarControl As Integer = 1 'Variable estática del archivo MiretoVariables.ini (MiretoVariables /serv) en la que: 0 = izquierda, 1 = seleccionar, 2 = derecha
    Private sStringInicial As String

    Private mModificadoEdicion As Boolean

    Private mRestaurarDataBinding As Boolean

    Protected _ValueShared As String = ""
    Private _ValueSharedIndex As Integer = 0
    Private _ValueSharedSeparator As String = "|"

    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()
        ResetBackColor()
        ResetAppearance()
    End Sub

    Protected Overrides Sub OnEnter(e As System.EventArgs)
        MyBase.OnEnter(e)
        'Si se ha manipulado la función de clic con la rueda seleccionar el texto, continuar sin seleccionar el texto 
        If MyBase.IsInEditMode AndAlso ModoEntrarControl = 0 Then
            'Forzar a no tener selección de texto
            MyBase.SelectionLength = 0
            'Forzar el tema cursor desftado
            If MyBase.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                MyBase.SelectionStart = 1000
            Else
                MyBase.SelectionStart = 0
            End If
        End If
        'Comportamiento por defecto
        If MyBase.IsInEditMode AndAlso ModoEntrarControl = 1 Then
            ' In multiline mode the caret goes to the start with nothing selected.
            If Not MyBase.Multiline Then
                'Tal como venia haciendose, seleccionar con la avalancha de textChanged (...)
                MyBase.SelectionStart = 0
                MyBase.SelectAll() 'Esto afecta a la propiedad text y lanza el evento TextChanged varias veces

                'Si efectivamente no se tiene selección de texto, no pasará de utilizar toda el area
                'posterior sin seleccionar el texto manualmente
                If MyBase.SelectedText = "" Then
                    'Forzar a no tener selección de texto
                    MyBase.SelectionLength = 0
                    'Forzar el tema cursor desftado
                    If MyBase.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                        MyBase.SelectionStart = 1000
                    End If
                End If
            Else
                'No tenemos la avalancha de textChanged en multilinea
                MyBase.SelectionStart = 0
                MyBase.SelectionLength = 0
            End If
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(e As System.Windows.Forms.KeyEventArgs)
        'Igual que la propiedad ReturnAsNewLine en campos no sheared (ver control zEditNormal en AdminInfLib)
        If Not e.SuppressKeyPress _
            AndAlso e.KeyCode = Keys.Enter _
            AndAlso MyBase.Multiline _
            AndAlso MyBase.SelectionLength = 0 _
            AndAlso MyBase.SelectionStart > 0 Then

            Dim nCursor As Integer = MyBase.SelectionStart
            MyBase.Text = MyBase.Text.Insert(nCursor, vbCrLf)
            MyBase.SelectionStart = nCursor + 2
            e.SuppressKeyPress = True
        End If
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub FireBeforeEnterEditMode(e As System.ComponentModel.CancelEventArgs)
        'Preparar datos para saber si hay cambios en este edit
        sStringInicial = MyBase.Text
        ' Unlike the numeric editor, the starting text is only checked for Nothing and not
        ' compared when the edit ends.
        mModificadoEdicion = False
        mRestaurarDataBinding = False
        'Llamar al evento
        MyBase.FireBeforeEnterEditMode(e)
    End Sub

    Protected Overrides Sub OnValueChanged(sender As Object, args As EventArgs)
        'Marcamos el hecho de que hay discrepancias
        mModificadoEdicion = True
        MyBase.OnValueChanged(sender, args)
    End Sub

    Protected Overrides Sub OnValidated(ByVal e As EventArgs)
        'Comprobar si hay cambios sin actualizar la valueShared
        _SincronizarCambios()
        'Llamar al resto de procesos
        MyBase.OnValidated(e)
    End Sub

    Private Sub _SincronizarCambios()
        ' Any value change during the edit writes the current text into this control's field,
        ' even if the text is back to its starting value.
        If mModificadoEdicion _
            AndAlso Me.sStringInicial IsNot Nothing _
            AndAlso MyBase.Text IsNot Nothing Then

            'Lo rectificamos
            Me.ValueSharedArray(ValueSharedIndex) = MyBase.textValue
        End If
    End Sub

    Public Overrides Property Value() As Object
        Get
            ' This returns only this control's field, as a String, never the base value.
            Return Me.ValueSharedArray(ValueSharedIndex)
        End Get
        Set(value As Object)
            MyBase.Value = value
            Me.ValueSharedArray(ValueSharedIndex) = MyBase.textValue
        End Set
    End Property

    <Bindable(True)>
    <DefaultValue("")>
    Public Property ValueShared() As String
        Get
            Return _ValueShared
        End Get
        Set(value As String)
            ' A value containing the separator replaces the whole shared string. Any other
            ' value, including Nothing, replaces only the field at the index. Example: "x|y"
            ' at index 0 set to "abc" gives "abc|y"; "" at index 1 set to "z" gives "|z".
            If value IsNot Nothing AndAlso value.Contains(ValueSharedSeparator) Then
                _ValueShared = value
                MyBase.Value = ValueSharedArray(ValueSharedIndex)
            Else
                Me.ValueSharedArray(ValueSharedIndex) = value 'Utilizar el setter de valueSharedArray para que se copie en Me.value
                MyBase.Value = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing the index does not refresh the shown text; it takes effect on the next read or
    ''' write.
    ''' </summary>
    <DefaultValue(0)>
    Public Property ValueSharedIndex() As Integer
        Get
            Return _ValueSharedIndex
        End Get
        Set(value As Integer)
            _ValueSharedIndex = value
        End Set
    End Property

    ''' <summary>
    ''' A new separator is used for splitting from then on; separators already stored are not
    ''' rewritten.
    ''' </summary>
    <DefaultValue("|")>
    Public Property ValueSharedSeparator() As String
        Get
            Return _ValueSharedSeparator
        End Get
        Set(value As String)
            _ValueSharedSeparator = value
        End Set
    End Property

    Default Protected Property ValueSharedArray(ByVal Index As Integer) As String
        Get
            Try
                ' Nothing, an empty string, an index past the last field, or any error (such
                ' as a negative index) all give "".
                If _ValueShared Is Nothing OrElse _ValueShared = "" Then
                    Return ""
                Else
                    Dim sResp = _ValueShared.Split(New String() {ValueSharedSeparator}, StringSplitOptions.None)
                    If Index > sResp.GetUpperBound(0) Then
                        Return ""
                    Else
                        Return sResp(Index)
                    End If
                End If
            Catch ex As Exception
                Return ""
            End Try
        End Get
        Set(value As String)
            Try
                ' If _ValueShared is Nothing, Split throws and nothing is stored.
                Dim sResp = _ValueShared.Split(New String() {ValueSharedSeparator}, StringSplitOptions.None)
                If Index > sResp.GetUpperBound(0) Then
                    ' Missing fields are padded with "", so Join yields Index+1 fields.
                    ' Example: "a" set at index 2 gives "a||x".
                    ReDim Preserve sResp(Index)
                    For n = 0 To Index
                        If sResp(n) Is Nothing Then sResp(n) = ""
                    Next
                End If
                sResp(Index) = value
                _ValueShared = String.Join(ValueSharedSeparator, sResp)
                'Sincronizar la value con lo que puedan estar viendo
                If Me.DataBindings.Count > 0 Then
                    For n = 0 To Me.DataBindings.Count - 1
                        Me.DataBindings(n).WriteValue()
                        Me.DataBindings(n).DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.Never
                    Next
                End If
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Shadows Property Appearance() As Infragistics.Win.AppearanceBase
        Get
            Return MyBase.Appearance
        End Get
        Set(value As Infragistics.Win.AppearanceBase)
            MyBase.Appearance = value
        End Set
    End Property

    ''' <summary>
    ''' These values must match the checks in ShouldSerializeAppearance.
    ''' </summary>
    Protected Overloads Sub ResetAppearance()
        MyBase.ResetAppearance()
        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White
    End Sub

    Protected Overloads Function ShouldSerializeAppearance() As Boolean
        If MyBase.Appearance Is Nothing Then
            Return False
        ElseIf MyBase.Appearance.BackColor <> Color.White Then
            Return True
        ElseIf MyBase.Appearance.BackColorDisabled <> Color.White Then
            Return True
        ElseIf MyBase.Appearance.ForeColor <> Color.Empty Then
            Return True
        ElseIf MyBase.Appearance.ForeColorDisabled <> Color.Empty Then
            Return True
        ElseIf MyBase.Appearance.ShouldSerializeFontData Then
            Return True
        ElseIf MyBase.Appearance.TextHAlign <> Infragistics.Win.HAlign.Default Then
            Return True
        ElseIf MyBase.Appearance.TextVAlign <> Infragistics.Win.VAlign.Default Then
            Return True
        End If
        Return False
    End Function

    Public Shadows Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(value As System.Drawing.Color)
            MyBase.BackColor = value
        End Set
    End Property

    Protected Overloads Sub ResetBackColor()
        MyBase.BackColor = Color.White
    End Sub

    Protected Overloads Function ShouldSerializeBackColor() As Boolean
        If MyBase.BackColor = Color.White Then
            Return False
        Else
            Return True
        End If
    End Function


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Bindings and appearance are released once; Appearance is Nothing afterwards.
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        'Diverso

        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If

        If MyBase.Appearance IsNot Nothing Then
            MyBase.Appearance.Dispose()
            MyBase.Appearance = Nothing
        End If

    End Sub

#End Region

End Class
