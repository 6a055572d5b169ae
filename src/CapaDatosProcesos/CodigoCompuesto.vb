Imports CapaUtil

''' <summary>
''' A composite barcode (CodigoBarrasCompuesto_Cabecera, its parts in CodigoBarrasCompuesto_Lineas
''' by Linea): each part is a fixed text (Tipo 0, Texto) or a field of the document header (Tipo 1,
''' Campo), padded with zeros to its Longitud when it has one. Calcular gives the text the barcode
''' prints for a document.
''' </summary>
Public Class CodigoCompuesto

    Private ReadOnly _conPartes As Boolean
    Private ReadOnly _cabecera As New DataTable
    Private ReadOnly _partes As New DataTable

    Public Sub New(ByVal ConPartes As Boolean)
        _conPartes = ConPartes
    End Sub

    ''' <summary>
    ''' Reads the composite code. False when it does not exist.
    ''' </summary>
    Public Function Leer(ByVal Codigo As Integer) As Boolean
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}
        Using Ta As New zTableAdapter
            Ta.FillConParametros(_cabecera, "*", "CodigoBarrasCompuesto_Cabecera", "Codigo = @Codigo", Parametros, "", True)
            If _cabecera.Rows.Count = 0 Then Return False
            If _conPartes Then
                Ta.FillConParametros(_partes, "*", "CodigoBarrasCompuesto_Lineas", "Codigo = @Codigo",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)}, "Linea", True)
            End If
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The text of the code for the document of Cabecera.
    ''' </summary>
    Public Function Calcular(ByVal Cabecera As DataRow) As String
        Dim Texto As New Text.StringBuilder
        For Each Parte As DataRow In _partes.Select("", If(_partes.Columns.Contains("Linea"), "Linea", ""))
            Dim Valor As String = ""
            Dim Tipo As Integer = If(_partes.Columns.Contains("Tipo") AndAlso Not Parte.IsNull("Tipo"), CInt(Parte("Tipo")), 0)
            If Tipo = 0 Then
                If _partes.Columns.Contains("Texto") AndAlso Not Parte.IsNull("Texto") Then Valor = Parte("Texto").ToString()
            ElseIf _partes.Columns.Contains("Campo") AndAlso Not Parte.IsNull("Campo") Then
                Dim Campo As String = Parte("Campo").ToString().Trim()
                If Cabecera IsNot Nothing AndAlso Cabecera.Table.Columns.Contains(Campo) AndAlso Not Cabecera.IsNull(Campo) Then Valor = Cabecera(Campo).ToString().Trim()
            End If
            If _partes.Columns.Contains("Longitud") AndAlso Not Parte.IsNull("Longitud") AndAlso CInt(Parte("Longitud")) > 0 Then
                Dim Longitud As Integer = CInt(Parte("Longitud"))
                Valor = If(Valor.Length > Longitud, Valor.Substring(Valor.Length - Longitud), Valor.PadLeft(Longitud, "0"c))
            End If
            Texto.Append(Valor)
        Next
        Return Texto.ToString()
    End Function

End Class
