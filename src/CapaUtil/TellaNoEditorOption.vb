''' <summary>
''' An option set drawn with a transparent background and no border. When BloquearEdicion is set,
''' clicks, double clicks and key events are dropped before the base control sees them. Text accepts
''' only a value equal to the display text of one of its items and ignores any other. When Enabled
''' changes, the checked index is moved to another item and then back. During that toggle,
''' mValorSeguridad holds the value read beforehand, so Value keeps returning it, and the field is
''' then cleared. Entering the control or changing Enabled moves the focus to the checked item.
''' </summary>
Public Class TellaNoEditorOption
    Inherits Infragistics.Win.UltraWinEditors.UltraOptionSet

    Private mBloquearEdicion As Boolean
    Private mValorSeguridad As Object = Nothing
    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property BloquearEdicion() As Boolean
        Get
            Return mBloquearEdicion
        End Get
        Set(value As Boolean)
            mBloquearEdicion = value
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            Dim EnumerationOfValueListItem As Infragistics.Win.ValueListItemEnumerator = MyBase.Items.GetEnumerator
            While EnumerationOfValueListItem.MoveNext
                If EnumerationOfValueListItem.Current.DisplayText = value Then
                    MyBase.Text = value
                    Exit Property
                End If
            End While
        End Set
    End Property

    Public Shadows Property Value() As Object
        Get
            If mValorSeguridad IsNot Nothing Then
                Return mValorSeguridad
            Else
                Return MyBase.Value
            End If
        End Get
        Set(value As Object)
            MyBase.Value = value
        End Set
    End Property

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        MyBase.BackColor = Color.Transparent
        MyBase.Appearance.BackColorDisabled = Color.Transparent
        MyBase.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        If Not mBloquearEdicion Then
            MyBase.OnClick(e)
        End If
    End Sub

    Protected Overrides Sub OnDoubleClick(e As EventArgs)
        If Not mBloquearEdicion Then
            MyBase.OnDoubleClick(e)
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        If Not mBloquearEdicion Then
            MyBase.OnKeyDown(e)
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If Not mBloquearEdicion Then
            MyBase.OnKeyPress(e)
        End If
    End Sub

    Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
        If Not mBloquearEdicion Then
            MyBase.OnKeyUp(e)
        End If
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.FocusedIndex = MyBase.CheckedIndex
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.FocusedIndex = MyBase.CheckedIndex

        'Necesita reordenarse
        mValorSeguridad = Value
        Dim nAux As Integer = MyBase.CheckedIndex
        If MyBase.CheckedIndex = 0 Then
            MyBase.CheckedIndex = 1
        Else
            MyBase.CheckedIndex = 0
        End If
        MyBase.CheckedIndex = nAux
        mValorSeguridad = Nothing

        MyBase.OnEnabledChanged(e)
    End Sub


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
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
