' Abstract base for protobuf serializers: subclasses write a generic list, or paired Boolean and
' String arrays, to memory streams using a shared text encoding.
Imports System.IO
Imports System.Text

Public MustInherit Class ProtoSerializerBase
#Region "Miembros"
  Protected _textEncoding As System.Text.Encoding

#End Region

  Public MustOverride Function SerializeList(ByVal ListaNombre As Handys.ProtoListaGenerica) As MemoryStream
  Public MustOverride Function SerializeFlags(ByVal bytes() As Boolean, ByVal caracteres() As String) As MemoryStream

End Class
