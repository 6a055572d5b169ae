''' <summary>
''' Controls and their layout live in the designer half of this class.
''' </summary>
Public Class GenerateValleyFileForm
    Dim VariableCliente As String
    Dim VariableIDC As String

    Private escritor As System.IO.FileStream 'archivo para escribir
    Private archivoout As System.IO.BinaryWriter 'objeto para escribir archivos
    Dim ArchivoEncoding As System.Text.Encoding

End Class
