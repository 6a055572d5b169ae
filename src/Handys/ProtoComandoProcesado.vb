' Carries a list of strings under tag 1 and a list of booleans under tag 2 as one protobuf
' message. Both fields stay Nothing until they are assigned or deserialized, and nothing ties the
' lengths of the two lists together.
Imports ProtoBuf


<ProtoContract()>
<Serializable()>
Public Class ProtoComandoProcesado

#Region "Declaraciones"
    Private _Cadenas As List(Of String)
    Private _Flags As List(Of Boolean)
#End Region

    <ProtoMember(1)>
    Public Property Cadenas As List(Of String)
        Get
            Return _Cadenas
        End Get
        Set(value As List(Of String))
            _Cadenas = value
        End Set
    End Property

    <ProtoMember(2)>
    Public Property Flags As List(Of Boolean)
        Get
            Return _Flags
        End Get
        Set(value As List(Of Boolean))
            _Flags = value
        End Set
    End Property

End Class
