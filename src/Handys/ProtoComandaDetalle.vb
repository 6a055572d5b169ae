''' <summary>
''' Defines the protocol-buffer message for an order's detail as sent to a handheld: header fields
''' at the top level, plus a nested tree of kitchen monitors, their levels, the lines in each level
''' and the sub-lines of each line. Sub-lines can nest inside each other to any depth through
''' SubSubLineas. Each field is identified on the wire by its number, so existing numbers must stay
''' unchanged for older clients to read new messages. The constructor that takes an order header
''' fills only the header fields and leaves the monitor list empty, while the parameterless
''' constructor is there for the serializer.
''' </summary>
<Serializable()>
<ProtoBuf.ProtoContract()>
Public Class ProtoComandaDetalle
    <Serializable()>
    <ProtoBuf.ProtoContract()>
    Public Class ProtoMonitorCocinaComandaDetalle
        <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="descripcion")> Public Property Descripcion As String
        <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="horaAlta")> Public Property HoraAlta As String
        <ProtoBuf.ProtoMember(3, IsRequired:=True, Name:="horaModificacion")> Public Property HoraModificacion As String
        <ProtoBuf.ProtoMember(4, Name:="niveles")> Public Property Niveles As List(Of ProtoNivelDetalleComanda)
    End Class
    <Serializable>
    <ProtoBuf.ProtoContract()>
    Public Class ProtoNivelDetalleComanda
        <ProtoBuf.ProtoMember(1, IsRequired:=True)> Public Property Nivel As Integer
        <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="descripcion")> Public Property Descripcion As String
        <ProtoBuf.ProtoMember(3, IsRequired:=True, Name:="estado")> Public Property Estado As enumEstadosComandaMonitorCocina
        <ProtoBuf.ProtoMember(4, IsRequired:=True, Name:="lineas")> Public Property Lineas As List(Of ProtoLineaComandaDetalle)
    End Class

    <Serializable>
    <ProtoBuf.ProtoContract()>
    Public Class ProtoLineaComandaDetalle
        ''' <summary>
        ''' Units travel as text rather than as a number, so the sender chooses the format, such as
        ''' fractional quantities.
        ''' </summary>
        <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="unidades")> Public Property Unidades As String
        <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="descripcion")> Public Property Descripcion As String
        <ProtoBuf.ProtoMember(3, IsRequired:=True, Name:="estado")> Public Property Estado As enumEstadosComandaMonitorCocina
        <ProtoBuf.ProtoMember(4, IsRequired:=True, Name:="horaAlta")> Public Property HoraAlta As String
        <ProtoBuf.ProtoMember(5, IsRequired:=True, Name:="minutosDesdeAltaHastaPasado")> Public Property MinutosDesdeAltaHastaPasado As Integer
        <ProtoBuf.ProtoMember(6, IsRequired:=True, Name:="subLineas")> Public Property SubLineas As List(Of ProtoSubLineaComandaDetalle)
    End Class

    <Serializable>
    <ProtoBuf.ProtoContract()>
    Public Class ProtoSubLineaComandaDetalle
        <ProtoBuf.ProtoMember(1, IsRequired:=True, Name:="unidades")> Public Property Unidades As String
        <ProtoBuf.ProtoMember(2, IsRequired:=True, Name:="descripcion")> Public Property Descripcion As String
        ''' <summary>
        ''' The type refers to itself, so any code that walks sub-lines must recurse until it
        ''' reaches a sub-line with no children.
        ''' </summary>
        <ProtoBuf.ProtoMember(3, IsRequired:=True, Name:="subSubLineas")> Public Property SubSubLineas As List(Of ProtoSubLineaComandaDetalle)
    End Class

    ''' <summary>
    ''' Estado de la linea de comanda en el monitor de cocina.
    ''' </summary>
    <Serializable()>
    <ProtoBuf.ProtoContract()>
    Public Enum enumEstadosComandaMonitorCocina
        ''' <summary>
        ''' The numbers have gaps (2, 5, 8, 9 are unused) and are sent as integers, so reordering or
        ''' renumbering members would change the meaning of saved or in-flight messages.
        ''' </summary>
        <ProtoBuf.ProtoEnum()> LineaNueva = 0
        <ProtoBuf.ProtoEnum()> Cantada = 1
        <ProtoBuf.ProtoEnum()> Pasada = 3
        <ProtoBuf.ProtoEnum()> Imprimida = 4
        <ProtoBuf.ProtoEnum()> Avisada = 6
        <ProtoBuf.ProtoEnum()> AvisoFallido = 7
        <ProtoBuf.ProtoEnum()> Anulada = 10
        <ProtoBuf.ProtoEnum()> Traspasado = 11
        <ProtoBuf.ProtoEnum()> Indeterminado = 100
    End Enum

    ''' <summary>
    ''' IsRequired makes protobuf-net write the field even when it holds the default value, so False
    ''' and 0 still appear on the wire.
    ''' </summary>
    <ProtoBuf.ProtoMember(1, name:="MostrarEstadoCocina", IsRequired:=True)> Public Property MostrarEstadoCocina As Boolean
    <ProtoBuf.ProtoMember(2, name:="monitoresCocinas")> Public Property MonitoresCocina As List(Of ProtoMonitorCocinaComandaDetalle)
    ''' <summary>
    ''' The declared name differs from the property name; only field number 3 matters for the binary
    ''' format.
    ''' </summary>
    <ProtoBuf.ProtoMember(3, name:="num_comanda", IsRequired:=True)> Public Property NumComandaCocina As Integer
    <ProtoBuf.ProtoMember(4, name:="nombreEmpleadoApertura", IsRequired:=True)> Public Property NombreEmpleadoApertura As String
    <ProtoBuf.ProtoMember(5, name:="comensales", IsRequired:=True)> Public Property Comensales As Integer
    <ProtoBuf.ProtoMember(6, name:="suTurno", IsRequired:=True)> Public Property SuTurno As String


    ''' <summary>
    ''' protobuf-net needs a parameterless constructor to build instances while deserializing;
    ''' MonitoresCocina stays Nothing until the data fills it.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The detail of the order as the handheld shows it: its kitchen number, who opened it and its
    ''' covers. The kitchen monitors' state of its lines is not read here (MostrarEstadoCocina off).
    ''' </summary>
    Public Sub New(ByVal Cabecera As CapaDatos.DsComandas.Comandas_CabeceraRow)
        MostrarEstadoCocina = False
        MonitoresCocina = New List(Of ProtoMonitorCocinaComandaDetalle)
        ' CInt throws OverflowException if the column value is outside the Integer range.
        NumComandaCocina = CInt(Cabecera.Num_Comanda_Cocina)
        NombreEmpleadoApertura = Cabecera.Empleado_Apertura.ToString()
        Comensales = CInt(Cabecera.Comensales)
        ' Empty string rather than Nothing, so this required field always has a value.
        SuTurno = ""
    End Sub

    End Class
