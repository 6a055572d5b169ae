' Describes a property change for the web client: its name, its untyped value and a template
' string.
Imports Newtonsoft

Namespace WebSocketServer_API

    <Serializable>
    Public Class WS_RaiseWebPropertyChangedArgs

        Public Property PropertyName As String

        Public Property Value As Object
        Public Property Template As String

    End Class


End Namespace
