' A profile tree nested inside ProtoBDAndroid. Each profile holds four child lists: departments
' with their articles, comment groups with their comments, menu groups with their menu articles,
' and supplement profiles with their supplement articles. Each list property is get-only over a
' field created with the object, so protobuf-net appends decoded items into it and callers add
' items the same way. Children also store an integer for their owner (Grupo, Perfil,
' IdDepartamento), which these types keep but never check against the list that holds them. Scalar
' members are IsRequired, so zero and false values are still written.
Imports System.Windows.Forms
Imports CapaDatos
Imports LantaZa

Imports ProtoBuf

Partial Public Class ProtoBDAndroid
    ''' <summary>
    ''' Perfil de restaurante que se pasarán a android
    ''' </summary>
    ''' <remarks></remarks>
   <ProtoContract()> _
   <Serializable()> _
    Public Class ProtoPerfil

#Region "Declaraciones"
        Private _Id As Integer
        ''' <summary>
        ''' This field and the other list fields are initialised here, so their get-only properties
        ''' never return Nothing and deserialization adds into these same instances.
        ''' </summary>
        Private _Departamentos As New List(Of ProtoDepartamento)
        Private _GruposDeComentarios As New List(Of ProtoGrupoDeComentario)
        Private _GruposDeMenus As New List(Of ProtoGrupoDeMenu)
        Private _PerfilesDeSuplementos As New List(Of ProtoPerfildeSuplemento)
#End Region

        ''' <summary>
        ''' Tag numbers 1 to 5 are what identify these members on the wire. Renaming a property does
        ''' not change the message, but changing a number stops the other side from matching the
        ''' field.
        ''' </summary>
        <ProtoMember(1, name:="id", IsRequired:=True)>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                _Id = value
            End Set
        End Property

        ''' <summary>
        ''' Departments are a flat list. Any hierarchy between them is held only in each item's
        ''' IdSuperDepartamento and HaySubDepartamentos, not by nesting departments inside one
        ''' another.
        ''' </summary>
        <ProtoMember(2, name:="departamentos")>
        Public ReadOnly Property Departamentos As List(Of ProtoDepartamento)
            Get
                Return _Departamentos
            End Get
        End Property

        ''' <summary>
        ''' Each comment group carries its own comments inside it, so comments do not sit directly
        ''' in the profile.
        ''' </summary>
        <ProtoMember(3, name:="gruposDeComentarios")>
        Public ReadOnly Property GruposDeComentarios As List(Of ProtoGrupoDeComentario)
            Get
                Return _GruposDeComentarios
            End Get
        End Property

        ''' <summary>
        ''' The property is called GruposDeMenus but its schema name is gruposDeMenu. Only tag 4
        ''' matters to the reader.
        ''' </summary>
        <ProtoMember(4, name:="gruposDeMenu")>
        Public ReadOnly Property GruposDeMenus As List(Of ProtoGrupoDeMenu)
            Get
                Return _GruposDeMenus
            End Get
        End Property

        <ProtoMember(5, name:="perfilesDeSuplementos")>
        Public ReadOnly Property PerfilesDeSuplementos As List(Of ProtoPerfildeSuplemento)
            Get
                Return _PerfilesDeSuplementos
            End Get
        End Property

        ''' <summary>
        ''' A menu entry. Codigo is a Long, as in the other article types, while group, department
        ''' and comment codes are Integer. Grupo holds the number of the menu group the entry
        ''' belongs to.
        ''' </summary>
        <ProtoContract()> <Serializable()> _
        Public Class ProtoMenuArticulo
#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Long
            Private _Descripcion As String
            Private _Grupo As Integer
#End Region
            ''' <summary>
            ''' IsRequired puts an Id of 0 on the wire instead of leaving it out, so the reader
            ''' always receives the field.
            ''' </summary>
            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            ''' <summary>
            ''' Codigo is a Long so that article codes beyond the Integer range fit. Protobuf varint
            ''' encoding keeps small values short either way.
            ''' </summary>
            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Long
                Get
                    Return _Codigo
                End Get
                Set(value As Long)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(4, name:="grupo", IsRequired:=True)>
            Public Property Grupo As Integer
                Get
                    Return _Grupo
                End Get
                Set(value As Integer)
                    _Grupo = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' Has the same layout as ProtoMenuArticulo, but with Perfil in place of Grupo under tag 4,
        ''' holding the number of the supplement profile the item belongs to.
        ''' </summary>
        <ProtoContract()>
        <Serializable()>
        Public Class ProtoSuplementoArticulo

#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Long
            Private _Descripcion As String
            Private _Perfil As Integer
#End Region
            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Long
                Get
                    Return _Codigo
                End Get
                Set(value As Long)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(4, name:="perfil", IsRequired:=True)>
            Public Property Perfil As Integer
                Get
                    Return _Perfil
                End Get
                Set(value As Integer)
                    _Perfil = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' A named group of supplement articles. Suplementos is created along with the object, so
        ''' an instance built in code starts with an empty list rather than Nothing.
        ''' </summary>
        <ProtoContract()>
        <Serializable()>
        Public Class ProtoPerfildeSuplemento

#Region "Declaraciones"
            Private _Id As Integer
            Private _Descripcion As String
            Private _Suplementos As New List(Of ProtoSuplementoArticulo)

#End Region
            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(3, name:="suplementos")>
            Public ReadOnly Property Suplementos As List(Of ProtoSuplementoArticulo)
                Get
                    Return _Suplementos
                End Get
            End Property
        End Class

        ''' <summary>
        ''' A menu group that carries both an Id and an Integer Codigo. Its articles go out under
        ''' the schema name articulosMenu, tag 4.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoGrupoDeMenu

#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Integer
            Private _Descripcion As String
            Private _ArticulosMenus As New List(Of ProtoMenuArticulo)

#End Region
            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Integer
                Get
                    Return _Codigo
                End Get
                Set(value As Integer)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(4, name:="articulosMenu")>
            Public ReadOnly Property ArticulosMenus As List(Of ProtoMenuArticulo)
                Get
                    Return _ArticulosMenus
                End Get
            End Property
        End Class

        ''' <summary>
        ''' A comment group. It stores a profile number in Perfil even though it already sits inside
        ''' a ProtoPerfil list, and the class does not keep the two in step.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoGrupoDeComentario

#Region "Declaraciones"
            Private _Id As Integer
            Private _Perfil As Integer
            Private _Descripcion As String
            Private _Comentarios As New List(Of ProtoComentario)
#End Region

            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="perfil", IsRequired:=True)>
            Public Property Perfil As Integer
                Get
                    Return _Perfil
                End Get
                Set(value As Integer)
                    _Perfil = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(4, name:="comentarios")>
            Public ReadOnly Property Comentarios As List(Of ProtoComentario)
                Get
                    Return _Comentarios
                End Get
            End Property

        End Class

        ''' <summary>
        ''' A department entry. IdSuperDepartamento and HaySubDepartamentos are plain stored values,
        ''' and nothing here derives the flag from other departments, so whoever fills the list must
        ''' keep both consistent.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoDepartamento
#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Integer
            Private _Descripcion As String
            Private _IdSuperDepartamento As Integer
            Private _HaySubDepartamentos As Boolean
            Private _Articulos As New List(Of ProtoArticulo)
#End Region

            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Integer
                Get
                    Return _Codigo
                End Get
                Set(value As Integer)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            ''' <summary>
            ''' Because of IsRequired, a 0 here is still written like any other value.
            ''' </summary>
            <ProtoMember(4, name:="idSuperDepartamento", IsRequired:=True)>
            Public Property IdSuperDepartamento As Integer
                Get
                    Return _IdSuperDepartamento
                End Get
                Set(value As Integer)
                    _IdSuperDepartamento = value
                End Set
            End Property

            <ProtoMember(5, name:="haySubDepartamentos", IsRequired:=True)>
            Public Property HaySubDepartamentos As Boolean
                Get
                    Return _HaySubDepartamentos
                End Get
                Set(value As Boolean)
                    _HaySubDepartamentos = value
                End Set
            End Property

            ''' <summary>
            ''' The articles nest under their department, and each one also repeats the department
            ''' as IdDepartamento.
            ''' </summary>
            <ProtoMember(6, name:="articulos")>
            Public ReadOnly Property Articulos As List(Of ProtoArticulo)
                Get
                    Return _Articulos
                End Get
            End Property
        End Class

        ''' <summary>
        ''' An item inside a department. Its Long Codigo and its IdDepartamento are stored exactly
        ''' as assigned, with no lookup against the containing department.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoArticulo
#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Long
            Private _Descripcion As String
            Private _IdDepartamento As Integer
#End Region

            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Long
                Get
                    Return _Codigo
                End Get
                Set(value As Long)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(4, name:="idDepartamento", IsRequired:=True)>
            Public Property IdDepartamento As Integer
                Get
                    Return _IdDepartamento
                End Get
                Set(value As Integer)
                    _IdDepartamento = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' A comment entry with its own Integer Codigo and a Grupo number for the comment group
        ''' that holds it.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoComentario
#Region "Declaraciones"
            Private _Id As Integer
            Private _Codigo As Integer
            Private _Descripcion As String
            Private _Grupo As Integer
#End Region

            <ProtoMember(1, name:="id", IsRequired:=True)>
            Public Property Id As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, name:="codigo", IsRequired:=True)>
            Public Property Codigo As Integer
                Get
                    Return _Codigo
                End Get
                Set(value As Integer)
                    _Codigo = value
                End Set
            End Property

            <ProtoMember(3, name:="descripcion", IsRequired:=True)>
            Public Property Descripcion As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            ''' <summary>
            ''' Grupo is written even when it is 0, and the class does not check it against the
            ''' group whose list holds this comment.
            ''' </summary>
            <ProtoMember(4, name:="grupo", IsRequired:=True)>
            Public Property Grupo As Integer
                Get
                    Return _Grupo
                End Get
                Set(value As Integer)
                    _Grupo = value
                End Set
            End Property
        End Class
    End Class
    
End Class
