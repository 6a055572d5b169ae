''' <summary>
''' Reads an element's inline style ("name: value; ..."), sets single properties and writes it back
''' (BdpWebBrowser); written from its callers.
''' Properties keep their order; setting one already there replaces its value.
''' </summary>
Public Class StyleGenerator
    Private ReadOnly mEstilos As New List(Of KeyValuePair(Of String, String))

    Public Sub ParseStyleString(ByVal Estilo As String)
        mEstilos.Clear()
        If String.IsNullOrEmpty(Estilo) Then Exit Sub
        For Each parte As String In Estilo.Split(";"c)
            Dim i As Integer = parte.IndexOf(":"c)
            If i <= 0 Then Continue For
            SetStyle(parte.Substring(0, i).Trim, parte.Substring(i + 1).Trim)
        Next
    End Sub

    Public Sub SetStyle(ByVal Nombre As String, ByVal Valor As String)
        Dim clave As String = Nombre.Trim.ToLowerInvariant
        For i As Integer = 0 To mEstilos.Count - 1
            If mEstilos(i).Key = clave Then
                mEstilos(i) = New KeyValuePair(Of String, String)(clave, Valor)
                Exit Sub
            End If
        Next
        mEstilos.Add(New KeyValuePair(Of String, String)(clave, Valor))
    End Sub

    Public Function GetStyleString() As String
        Return String.Join(" ", mEstilos.Select(Function(kv) kv.Key & ": " & kv.Value & ";"))
    End Function
End Class
