''' <summary>
''' Protocol Buffers message for a print job. It holds a required print-type enum as field 1,
''' defaulting to Matricial, and a required list of byte arrays as field 2, which starts empty
''' rather than Nothing.
''' </summary>
<Serializable()>
<ProtoBuf.ProtoContract()>
Public Class ProtoImpresion
    <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="tipo")>
    Public Property Tipo() As enumTipoImpresion = enumTipoImpresion.Matricial
    <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="datos_impresion")>
    Public Property datos_impresion() As List(Of Byte()) = New List(Of Byte())
    <Serializable()>
    <ProtoBuf.ProtoContract()>
    Public Enum enumTipoImpresion
        <ProtoBuf.ProtoEnum()>
        Matricial = 0
        <ProtoBuf.ProtoEnum()>
        BMP = 1
        <ProtoBuf.ProtoEnum()>
        ImagenEnMatricial = 2
    End Enum

End Class
