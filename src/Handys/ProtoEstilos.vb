' Colour styles for Android, held as a three-level protobuf tree: a list of styles, each style
' holding a list of elements, and each element holding a background colour pair and a text colour
' pair. The data-table constructor builds the whole tree from a profile-colours table and its
' lines table, matching lines to a profile by Codigo. The empty constructor lets protobuf-net
' create instances while deserializing. TipoEstilo is the identifier stored in each element.
Imports System.Windows.Forms

Imports System.Drawing

Imports ProtoBuf

Partial Public Class ProtoBDAndroid

   <ProtoContract()> <Serializable()>
    Public Class ProtoEstilos

        ''' <summary>
        ''' Every member has an explicit value from 0 to 12, and protobuf-net sends that number.
        ''' Renumbering a member or reusing a value changes what the receiving side reads.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Enum TipoEstilo
            <ProtoEnum()> defecto = 0
            <ProtoEnum()> precomanda_botones = 1
            <ProtoEnum()> precomanda = 2
            <ProtoEnum()> lista_fondo = 3
            <ProtoEnum()> lista_boton = 4
            <ProtoEnum()> lista_item = 5
            <ProtoEnum()> botones = 6
            <ProtoEnum()> departamentos = 7
            <ProtoEnum()> plus = 8
            <ProtoEnum()> lineas_descripcion = 9
            <ProtoEnum()> lineas_unidades = 10
            <ProtoEnum()> lineas_detalle = 11
            <ProtoEnum()> borde_comanda = 12
        End Enum


        ''' <summary>
        ''' A single style. Its Integer Id comes from the profile row's Codigo in the data-table
        ''' constructor, and lineas holds one element for each matching line row.
        ''' </summary>
        <ProtoContract()> <Serializable()>
        Public Class ProtoEstilo
            <ProtoContract()> <Serializable()>
            Public Class ProtoColorEstiloElementos
                ''' <summary>
                ''' Holds two colours as raw Integers, one normal and one pressed. The data-table
                ''' constructor sets both to the same value, so styles built that way never have a
                ''' different pressed colour.
                ''' </summary>
                <ProtoContract()> <Serializable()>
                Public Class ProtoColorEstilo

#Region "Declaraciones"
                    Private _colorNormal As Integer
                    Private _colorPulsado As Integer
#End Region
                    ''' <summary>
                    ''' IsRequired makes protobuf-net write the value even when it is 0, the default
                    ''' it would otherwise leave out.
                    ''' </summary>
                    <ProtoMember(1, isRequired:=True)>
                    Public Property colorNormal() As Integer
                        Get
                            Return _colorNormal
                        End Get
                        Set(value As Integer)
                            _colorNormal = value
                        End Set
                    End Property

                    <ProtoMember(2, isRequired:=True)>
                    Public Property colorPulsado() As Integer
                        Get
                            Return _colorPulsado
                        End Get
                        Set(value As Integer)
                            _colorPulsado = value
                        End Set
                    End Property
                End Class

#Region "Declaraciones"
                Private _Id As TipoEstilo

                Private _protoEstiloFondo As ProtoColorEstilo
                ''' <summary>
                ''' This is the text colour pair. The data-table constructor never sets it, so
                ''' styles built from the tables carry Nothing here.
                ''' </summary>
                Private _protoEstiloLetra As ProtoColorEstilo
#End Region

                <ProtoMember(1, isRequired:=True)>
                Public Property Id() As TipoEstilo
                    Get
                        Return _Id
                    End Get
                    Set(value As TipoEstilo)
                        _Id = value
                    End Set
                End Property

                <ProtoMember(2, isRequired:=True)>
                Public Property protoEstiloFondo() As ProtoColorEstilo
                    Get
                        Return _protoEstiloFondo
                    End Get
                    Set(value As ProtoColorEstilo)
                        _protoEstiloFondo = value
                    End Set
                End Property

                <ProtoMember(3, isRequired:=True)>
                Public Property protoEstiloLetra() As ProtoColorEstilo
                    Get
                        Return _protoEstiloLetra
                    End Get
                    Set(value As ProtoColorEstilo)
                        _protoEstiloLetra = value
                    End Set
                End Property

            End Class

#Region "Declaraciones"
            Private _Id As Integer
            Private _Descripcion As String
            Private _lineas As List(Of ProtoColorEstiloElementos)
#End Region
            <ProtoMember(1, isRequired:=True)>
            Public Property Id() As Integer
                Get
                    Return _Id
                End Get
                Set(value As Integer)
                    _Id = value
                End Set
            End Property

            <ProtoMember(2, isRequired:=True)>
            Public Property Descripcion() As String
                Get
                    Return _Descripcion
                End Get
                Set(value As String)
                    _Descripcion = value
                End Set
            End Property

            <ProtoMember(3)>
            Public Property lineas() As List(Of ProtoColorEstiloElementos)
                Get
                    Return _lineas
                End Get
                Set(value As List(Of ProtoColorEstiloElementos))
                    _lineas = value
                End Set
            End Property
        End Class

#Region "Declaraciones"
        Private _listaEstilos As List(Of ProtoEstilo)
#End Region

        <ProtoMember(1)>
        Public Property listaEstilos() As List(Of ProtoEstilo)
            Get
                Return _listaEstilos
            End Get
            Set(value As List(Of ProtoEstilo))
                _listaEstilos = value
            End Set
        End Property



        ''' <summary>
        ''' This constructor has to be written out, because declaring the data-table constructor
        ''' removes VB's implicit one and protobuf-net needs a parameterless constructor to create
        ''' instances. After this constructor, listaEstilos stays Nothing until it is set or
        ''' deserialized.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' The colour styles of the profiles: one style a profile (Codigo, Descripcion) with one
        ''' element a line of it (IdElemento, its Color as background).
        ''' </summary>
        Public Sub New(ByVal colores As CapaDatos.DsConfigAndroidPerfilesColores.Android_Perfiles_ColoresDataTable, ByVal lineas As CapaDatos.DsConfigAndroidPerfilesColores.Android_Perfiles_Colores_LineasDataTable)
            _listaEstilos = New List(Of ProtoEstilo)
            ' Styles are appended in the order their rows appear in colores. A DBNull Codigo makes
            ' CInt throw, while a DBNull Descripcion becomes an empty string through ToString.
            For Each perfil As DataRow In colores.Rows
                Dim estilo As New ProtoEstilo With {.Id = CInt(perfil("Codigo")), .Descripcion = perfil("Descripcion").ToString(), .lineas = New List(Of ProtoEstilo.ProtoColorEstiloElementos)}
                ' Select filters the line rows with a text expression built from the profile's
                ' code; for example, Codigo 3 gives "Codigo = 3". A profile with no matching rows
                ' still gets a style, with an empty lineas list.
                For Each linea As DataRow In lineas.Select("Codigo = " & CInt(perfil("Codigo")).ToString())
                    ' The single Color of a line row feeds both the normal and the pressed
                    ' background colour. For example, IdElemento 7 with Color 255 gives an element
                    ' of type departamentos whose background is 255 in both states.
                    Dim color As Integer = CInt(linea("Color"))
                    ' CType accepts any integer from IdElemento as a TipoEstilo without checking
                    ' it against the values listed in the enum.
                    estilo.lineas.Add(New ProtoEstilo.ProtoColorEstiloElementos With {.Id = CType(CInt(linea("IdElemento")), TipoEstilo),
                        .protoEstiloFondo = New ProtoEstilo.ProtoColorEstiloElementos.ProtoColorEstilo With {.colorNormal = color, .colorPulsado = color}})
                Next
                _listaEstilos.Add(estilo)
            Next
        End Sub
    End Class

End Class
