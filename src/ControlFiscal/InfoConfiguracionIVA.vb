Imports System.Xml.Serialization
Imports ProtoBuf
Imports ControlFiscal.EnumeracionesFiscales

''' <summary>
''' Información de configuración del IVA
''' Es posible definir cualquier IVA que se administra externamente desde un punto de venta
''' </summary>
''' <remarks></remarks>
<Serializable()>
<ProtoContract()>
Public Class InfoConfiguracionIVA

#Region "'CONSTRUCTORS'"

    ''' <summary>
    ''' Hay que crear una instancia de 'InfoConfiguracionIVA' a través de un constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Hay que crear una instancia de 'InfoConfiguracionIVA' a través de un constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal CodigoIVA As Integer, ByVal PorcentajeIVA As Decimal, ByVal ExencionTipo As TipoOperacionIVA, ByVal PorcentajeRE As Decimal)
        Me.CodigoIVA = CodigoIVA
        Me.PorcentajeIVA = PorcentajeIVA
        Me.ExencionTipo = ExencionTipo
        ' The description is derived from the exemption type only here. Any later change to
        ' ExencionTipo must also set ExencionDescrip, as ControlaIncoherenciasExencion does.
        Me.ExencionDescrip = Descripcion_OperacionIVA(ExencionTipo)
        ' The protobuf-net member numbers 1 to 5 below identify the fields in serialized data and
        ' must not be renumbered or reused.
        Me.PorcentajeRE = PorcentajeRE
    End Sub

#End Region

#Region "PROPIEDADES"

    ''' <summary>Código de IVA</summary>
    <ProtoMember(1, IsRequired:=True)> _
    Public Property CodigoIVA As Integer

    ''' <summary>Porcentaje de IVA</summary>
    <ProtoMember(2, IsRequired:=True)> _
    Public Property PorcentajeIVA As Decimal

    ''' <summary>Tipo de Operación y Exención del IVA; en el caso del TBAI es importante para algunas exenciones y regímenes tributarios</summary>
    <ProtoMember(3, IsRequired:=True)> _
    Public Property ExencionTipo As TipoOperacionIVA

    ''' <summary>Descripción de la exención</summary>
    <ProtoMember(4, IsRequired:=True)> _
    Public Property ExencionDescrip As String

    ''' <summary>Porcentaje de Recargo de Equivalencia</summary>
    <ProtoMember(5, IsRequired:=True)> _
    Public Property PorcentajeRE As Decimal

#End Region

End Class
