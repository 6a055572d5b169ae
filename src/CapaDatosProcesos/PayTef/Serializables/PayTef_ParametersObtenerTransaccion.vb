' Marked Serializable; the class holds only one public field, requestID, as a string.
Imports System.Net.Http
Imports System.Text.Json
Imports System.Text.Json.Serialization
Imports System.Web
Imports CapaUtil
Imports CapaUtil.Extensiones

Namespace PayTef.Serializables

    <Serializable>
    Public Class PayTef_ParametersObtenerTransaccion
        Public requestID As String
    End Class

End Namespace
