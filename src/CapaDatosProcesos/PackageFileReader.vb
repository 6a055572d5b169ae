Imports CapaDatos_Comunicaciones

''' <summary>
''' Reads a received communications package file: the package DataSet as written to XML, with its
''' schema, so the tables the typed DataSet does not declare come in too.
''' </summary>
Public Class PackageFileReader

    ''' <summary>
    ''' The package in the file, Nothing with the reason in mensaje when it cannot be read.
    ''' </summary>
    Public Shared Function ReadPackage(ByVal fichero As IO.FileInfo, ByRef mensaje As String) As DataSet
        mensaje = ""
        Try
            Dim paquete As New DsPaqueteComunicaciones
            paquete.ReadXml(fichero.FullName, XmlReadMode.Auto)
            Return paquete
        Catch ex As Exception
            mensaje = ex.Message
            Return Nothing
        End Try
    End Function

End Class
