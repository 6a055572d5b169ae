' Shows and edits one flag, chosen by BitAsociado, inside a packed permission value kept two ways:
' as bits of the integer BitArray and as characters of BitArrayString, where "S" means set.
' Assigning either bound property sets Checked from that flag. When Checked changes and
' BloquearEdicion is off, OnCheckedValueChanged writes the new state into both forms and pushes it
' to the first data binding. BloquearEdicion also swallows clicks and keys. BitAsociado should be
' set before the bound values arrive, because both setters read it.
Imports System.ComponentModel
Imports Infragistics.Win

Public Class TellaNoEditorCheck
    Inherits Infragistics.Win.UltraWinEditors.UltraCheckEditor

    Private mBloquearEdicion As Boolean
    Private _BitAsociado As Integer
    Private _BitArray As Integer
    Private _BitArrayString As String
    ''' <summary>
    ''' Stays Nothing until BitArrayString is assigned; while it is Nothing, _PokeString leaves the
    ''' string side untouched.
    ''' </summary>
    Private PermisosChar() As Char
    Private disposedValue As Boolean = False

    Sub New()
        MyBase.New()
    End Sub

    Public Property BloquearEdicion As Boolean
        Get
            Return mBloquearEdicion
        End Get
        Set(value As Boolean)
            mBloquearEdicion = value
        End Set
    End Property
    Public Property BitAsociado As Integer
        Get
            BitAsociado = _BitAsociado
        End Get
        Set(value As Integer)
            _BitAsociado = value
        End Set

    End Property
    <Bindable(True), DefaultValue(0)>
    Public Property BitArray As Integer
        Get
            Return _BitArray

        End Get
        Set(ByVal value As Integer)
            _BitArray = value
            ' With BitArray 10 (1010) and BitAsociado 3, bit 3 is set, so the box is checked.
            Checked = _PeekInteger(_BitAsociado)
        End Set
    End Property
    Protected Function _PeekInteger(Nivel As Integer) As Boolean
        '- Operación bit a bit AND para obtener si el i-ésimo bit 
        '  está o no activo.
        '- Para el Nivel 3: 
        '  00000000000000000000000000001000 AND
        '  00000000000000000000000000000001 << 3 =
        '  00000000000000000000000000001000
        Dim Mascara As Integer = 1 << Nivel

        If ((_BitArray And Mascara) <> 0) Then
            _PeekInteger = True
        Else
            _PeekInteger = False
        End If
    End Function
    Protected Sub _PokeInteger(Nivel As Integer, b As Boolean)
        '- Modificar el estado del i-ésimo bit (encendiéndolo
        '  o apagándolo) con la operación bit a bit XOR.
        Dim Mascara As Integer = 1 << Nivel

        ' XOR runs only when the bit differs from b, so this sets the bit rather than toggling it:
        ' with _BitArray 5 (0101), Nivel 1 and b True it becomes 7, while Nivel 0 leaves 5
        ' unchanged.
        If _PeekInteger(Nivel) <> b Then
            _BitArray = _BitArray Xor Mascara
        End If
    End Sub
    <Bindable(True), DefaultValue("")>
    Public Property BitArrayString As String
        Get
            Return New String(PermisosChar) & ""
        End Get
        Set(ByVal value As String)

            ' When an equal string is assigned again and no characters were edited, nothing changes.
            If value <> _BitArrayString OrElse value <> BitArrayString Then
                _BitArrayString = value
                If value IsNot Nothing Then
                    PermisosChar = value.ToArray()
                Else
                    PermisosChar = Nothing
                End If
            End If

            ' Runs even when the text is unchanged, so Checked is refreshed after BitAsociado
            ' changes.
            Checked = _PeekString(_BitAsociado)

        End Set
    End Property

    Protected Function _PeekString(Indice As Integer) As Boolean
        ' An index past the end reads as unchecked instead of throwing.
        If PermisosChar Is Nothing OrElse Indice > PermisosChar.GetUpperBound(0) Then
            Return False
        Else
            If PermisosChar(Indice) = "S" Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    Protected Sub _PokeString(Indice As Integer, b As Boolean)
        If PermisosChar Is Nothing Then
            Exit Sub
        End If

        ' Checking a flag past the current length grows the array, so user edits can lengthen the
        ' string.
        If Indice > PermisosChar.GetUpperBound(0) Then
            RedimensionaPermisosChar(Indice)
        End If

        If b = True Then
            PermisosChar(Indice) = "S"
        Else
            PermisosChar(Indice) = "N"
        End If
    End Sub
    Private Sub RedimensionaPermisosChar(MaxIndice As Int32)
        ' Filling starts at the old length: with "SN" and MaxIndice 4, the array grows to five
        ' characters and slots 2 to 4 become "N". An empty array has bound -1, so filling starts
        ' at 0.
        Dim InferiorActual As Int32 = PermisosChar.GetUpperBound(0) + 1
        ReDim Preserve PermisosChar(MaxIndice)
        For z As Int32 = InferiorActual To MaxIndice
            PermisosChar(z) = "N"
        Next
    End Sub
    Protected Overrides Sub OnCheckedValueChanged()
        MyBase.OnCheckedValueChanged()
        ' With editing locked, a change of Checked made in code updates neither form nor the data
        ' source.
        If mBloquearEdicion Then
            Exit Sub
        End If

        ' Both forms are updated whichever one is bound, so they stay in step at the same index.
        _PokeInteger(_BitAsociado, Checked)
        _PokeString(_BitAsociado, Checked)
        Call ActualizarValorEnBD()

    End Sub
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        BackColor = Color.Transparent
        Appearance.BackColorDisabled = Color.Transparent
    End Sub
    Protected Overrides Sub OnClick(e As EventArgs)
        ' Ignoring input events keeps the user from toggling a locked box.
        If mBloquearEdicion Then
            Exit Sub
        End If
        MyBase.OnClick(e)
    End Sub
    Protected Overrides Sub OnDoubleClick(e As EventArgs)
        If mBloquearEdicion Then
            Exit Sub
        End If
        MyBase.OnDoubleClick(e)
    End Sub
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        If mBloquearEdicion Then
            Exit Sub
        End If
        MyBase.OnKeyDown(e)
    End Sub
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If mBloquearEdicion Then
            Exit Sub
        End If

        MyBase.OnKeyPress(e)
    End Sub
    Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
        If mBloquearEdicion Then
            Exit Sub
        End If
        MyBase.OnKeyUp(e)
    End Sub
    Protected Sub ActualizarValorEnBD()
        ' On a write-back failure, the value held by the data source is read back.
        Try

            If DataBindings Is Nothing Then Exit Sub
            If DataBindings.Count <= 0 Then Exit Sub

            ' Only the first binding is written back, so the bound flag property must be the first
            ' one added.
            DataBindings.Item(0).WriteValue()

        Catch ex As System.Exception
            Try
                If DataBindings IsNot Nothing AndAlso DataBindings.Count > 0 Then
                    DataBindings.Item(0).ReadValue()
                End If
            Catch
            End Try
        End Try
    End Sub
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The flag limits resource release to the first Dispose, while the base is still called
        ' every time.
        If Not (disposedValue) Then
            zLiberarRecursos()
        End If

        disposedValue = True
        MyBase.Dispose(disposing)
    End Sub
    Private Sub zLiberarRecursos()
        ' Enlaces de datos
        If Not Me.DataBindings Is Nothing Then
            ' Once cleared, ActualizarValorEnBD finds no binding and exits, so later Checked
            ' changes write nothing back.
            Me.DataBindings.Clear()
        End If

        ' Recursos comunes
        If Not Me.Appearance Is Nothing Then
            Me.Appearance.Dispose()
            Me.Appearance = Nothing
        End If

    End Sub
End Class
