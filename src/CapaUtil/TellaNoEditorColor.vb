' A colour picker whose integer ColorOle property carries transparency through its sign, so a
' bound field can hold it as a number. A negative ColorOle means transparent, and AllowTransparent
' decides whether that is honoured or replaced by white. Both properties read mAllowTransparent,
' so turning AllowTransparent off also turns a colour already transparent into white.
Imports System.ComponentModel

<DefaultBindingProperty("ColorOle")>
Public Class TellaNoEditorColor
    Inherits Infragistics.Win.UltraWinEditors.UltraColorPicker

    Private mAllowTransparent As Boolean
    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()

        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White

    End Sub


    <Bindable(True)>
    <DefaultValue("")>
    Public Shadows Property ColorOle() As Integer
        Get
            ' A zero alpha channel is reported as the negation of the base OLE value. For example,
            ' a base value of 5 reads back as -5.
            If MyBase.Color.A = 0 Then
                Return -MyBase.ColorOle
            Else
                Return MyBase.ColorOle
            End If
        End Get
        Set(value As Integer)
            ' Any negative value is taken as a request for transparency and never reaches the base
            ' ColorOle. When transparency is not allowed, white is set instead.
            If value < 0 Then
                If mAllowTransparent Then
                    MyBase.ColorHtml = "Transparent"
                Else
                    MyBase.Color = Color.White
                End If
            Else
                MyBase.ColorOle = value
            End If
        End Set
    End Property

    <ComponentModel.Category("Mireto")>
    <ComponentModel.Description("Establece si se permite asignar el color transparente.")>
    Public Property AllowTransparent() As Boolean
        Get
            Return mAllowTransparent
        End Get
        Set(value As Boolean)
            mAllowTransparent = value
            If Not mAllowTransparent Then
                If MyBase.Color.A = 0 Then
                    MyBase.Color = Color.White
                End If
            End If
        End Set
    End Property


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Call zLiberarRecursos()
        End If
        ' The flag is set after the cleanup so that later Dispose calls skip zLiberarRecursos,
        ' while the base Dispose still runs on every call.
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
