' Root protobuf message sent to Android, with three parts under fixed tags: the profiles list as
' tag 1, the colour styles as tag 2 and the room layouts list as tag 3. ProtoEstilos and
' ProtoPerfil are nested into this class from their own partial declarations.
Imports ProtoBuf
Imports LantaZa

''' <summary>
'''  Clases que serán serializables en Android
''' </summary>
''' <remarks></remarks>
<ProtoContract()>
<Serializable()>
Partial Public Class ProtoBDAndroid

    'PERFILES
    Private _Perfiles As New List(Of ProtoPerfil)

    'ESTILOS
    Private _Estilos As ProtoEstilos

    'DISENYOS SALON
    Private _DisenyosSalon As New List(Of ProtoDisenyoSalon)

#Region "Perfiles"
    ''' <summary>
    ''' The property is get-only over a field the initializer already created, so protobuf-net adds
    ''' decoded profiles into that same list and Perfiles is never Nothing.
    ''' </summary>
    <ProtoMember(1, name:="perfiles")>
    Public ReadOnly Property Perfiles As List(Of ProtoPerfil)
        Get
            Return _Perfiles
        End Get
    End Property
#End Region

#Region "Estilos"
    <ProtoMember(2, name:="estilos")>
    Public Property Estilos As ProtoEstilos
        Get
            Return _Estilos
        End Get
        Set(value As ProtoEstilos)
            _Estilos = value
        End Set
    End Property
#End Region

#Region "Diseños Salón"
    <ProtoMember(3, name:="disenyosSalon")>
    Public ReadOnly Property DisenyosSalon As List(Of ProtoDisenyoSalon)
        Get
            Return _DisenyosSalon
        End Get
    End Property
#End Region

End Class
