' Models a panel of selectable buttons that is sent to a web client as JSON. Because serialization
' is opt-in, only Items and each item's InternalId, PublicId and Descripcion are written. Nombre,
' ItemClick and ViewModel are not serialized.
Imports Newtonsoft
Imports Newtonsoft.Json
Namespace WebSocketServer_API

    <Serializable>
    <JsonObject(MemberSerialization.OptIn)>
    Partial Public Class WS_ControlButtonPanel
        Implements IDisposable

        Protected nombreTemplateItems As String

        Public ReadOnly ViewModel As WS_ViewModel

        ''' <summary>
        ''' The Items setter is private, so other classes can change the list's contents but cannot
        ''' replace the list itself.
        ''' </summary>
        Private _Items As List(Of WS_ControlButtonPanelItem)

        <JsonProperty>
        Public Property Items As List(Of WS_ControlButtonPanelItem)
            Get
                Return _Items
            End Get
            Private Set(value As List(Of WS_ControlButtonPanelItem))
                _Items = value
            End Set
        End Property

        Public Property Nombre As String

        Public Property ItemClick As WS_Command

        Public Event WhenSelectedItem As SelectedItemHandler

        Public Delegate Sub SelectedItemHandler(valor As String)

        Private disposedValue As Boolean

    End Class

    <Serializable>
    <JsonObject(MemberSerialization.OptIn)>
    Public Class WS_ControlButtonPanelItem

        <JsonProperty> Property InternalId As Decimal

        <JsonProperty> Property PublicId As String

        <JsonProperty> Property Descripcion As String
    End Class
End Namespace
