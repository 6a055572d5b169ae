''' <summary>
''' Filling a screen's editors by their names: the prefill a test run of the manual due dates
''' screen uses.
''' </summary>
Public Module MDFunciones

    ''' <summary>
    ''' A test run of the back office; off in the program.
    ''' </summary>
    Public Const _MODO_TESTEO As Boolean = False

    ''' <summary>
    ''' Gives each editor named in Nombres ("name.kind") inside Contenedor the value at the same
    ''' position in Valores; names with no control are skipped.
    ''' </summary>
    Public Sub zCargarEditoresAutorrellenables(ByVal Contenedor As Control, ByVal Nombres() As String, ByVal Valores() As Object)
        For i As Integer = 0 To Nombres.Length - 1
            For Each Editor As Control In Contenedor.Controls.Find(Nombres(i).Split("."c)(0), True)
                Dim Valor = Editor.GetType().GetProperty("Value")
                If Valor IsNot Nothing Then Valor.SetValue(Editor, Valores(i)) Else Editor.Text = CStr(Valores(i))
            Next
        Next
    End Sub

End Module
