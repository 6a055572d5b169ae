' Six values exchanged with Android as one flat protobuf message: a gateway type taken from
' ProtoInfoActivacionPasarelaEnAndroid, a payment method code, an error string, two document
' reference strings and an integer amount. Each member is a plain field behind a property, with no
' logic.
Imports ProtoBuf

<ProtoContract()>
<Serializable()>
Public Class ProtoGetTransaccionDevolucionPasarelaEnAndroid

#Region "Declaraciones"
    Private _Tipo As ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid
    Private _CodFormaDePago As Integer
    Private _CadError As String
    Private _ReferenciaGuidDoc As String
    Private _ReferenciaGuidDocDevuelto As String
    Private _ImporteDocCentimos As Integer
#End Region

    ''' <summary>
    ''' The name:= text only labels the member in a generated .proto schema. The tag number is what
    ''' actually travels, so tags 1 to 6 must stay fixed for the reader on the other side.
    ''' </summary>
    <ProtoMember(1, name:="tipo", IsRequired:=True)>
    Public Property Tipo As ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid
        Get
            Return _Tipo
        End Get
        Set(value As ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid)
            _Tipo = value
        End Set
    End Property


    ''' <summary>
    ''' IsRequired makes protobuf-net write a code of 0 instead of leaving the field out, and the
    ''' same holds for the amount.
    ''' </summary>
    <ProtoMember(2, name:="codFormaDePago", IsRequired:=True)>
    Public Property CodFormaDePago As Integer
        Get
            Return _CodFormaDePago
        End Get
        Set(value As Integer)
            _CodFormaDePago = value
        End Set
    End Property

    <ProtoMember(3, name:="cadError", IsRequired:=True)>
    Public Property CadError As String
        Get
            Return _CadError
        End Get
        Set(value As String)
            _CadError = value
        End Set
    End Property

    ''' <summary>
    ''' Both references are stored as plain strings, and nothing in this class checks their format.
    ''' </summary>
    <ProtoMember(4, name:="referenciaGuidDoc", IsRequired:=True)>
    Public Property ReferenciaGuidDoc As String
        Get
            Return _ReferenciaGuidDoc
        End Get
        Set(value As String)
            _ReferenciaGuidDoc = value
        End Set
    End Property

    <ProtoMember(5, name:="referenciaGuidDocDevuelto", IsRequired:=True)>
    Public Property ReferenciaGuidDocDevuelto As String
        Get
            Return _ReferenciaGuidDocDevuelto
        End Get
        Set(value As String)
            _ReferenciaGuidDocDevuelto = value
        End Set
    End Property

    ''' <summary>
    ''' The amount is an Integer, so it has no fractional part. Taking cents as the unit the name
    ''' gives, 12.50 would be sent as 1250.
    ''' </summary>
    <ProtoMember(6, name:="importeDocCentimos", IsRequired:=True)>
    Public Property ImporteDocCentimos As Integer
        Get
            Return _ImporteDocCentimos
        End Get
        Set(value As Integer)
            _ImporteDocCentimos = value
        End Set
    End Property
End Class
