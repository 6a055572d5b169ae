Imports System.Xml.Serialization
Imports ProtoBuf

''' <summary>
''' Información de configuración de un terminal
''' </summary>
''' <remarks></remarks>
<Serializable()>
<ProtoContract()>
Public Class InfoConfiguracionTERMINAL

#Region "'CONSTRUCTORS'"

    ''' <summary>
    ''' Hay que crear una instancia de 'InfoConfiguracionTERMINAL' a través de un constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Hay que crear una instancia de 'InfoConfiguracionTERMINAL' a través de un constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal CodigoTERM As Integer, ByVal TipoCertificado As EnumeracionesFiscales.TipoCertificado, ByVal ID_Certificado As String, ByVal NumSerieDispositivo As String)
        ' Values are stored exactly as given, with no validation, so a Nothing certificate ID or
        ' serial number is kept. The protobuf-net member numbers 1 to 4 below identify the fields
        ' in serialized data and must not be renumbered or reused.
        Me.CodigoTERM = CodigoTERM
        Me.TipoCertificado = TipoCertificado
        Me.ID_Certificado = ID_Certificado
        Me.NumSerieDispositivo = NumSerieDispositivo
    End Sub

#End Region

#Region "PROPIEDADES"

    ''' <summary>Código de 'terminal' al que van a pertenecer los datos que se asocien</summary>
    <ProtoMember(1, IsRequired:=True)> _
    Public Property CodigoTERM As Integer

    ''' <summary>Tipo de certificado a configurar para este terminal</summary>
    <ProtoMember(2, IsRequired:=True)> _
    Public Property TipoCertificado As EnumeracionesFiscales.TipoCertificado

    ''' <summary>ID del certificado a configurar para el terminal</summary>
    <ProtoMember(3, IsRequired:=True)> _
    Public Property ID_Certificado As String

    ''' <summary>Número de serie del dispositivo del terminal</summary>
    <ProtoMember(4, IsRequired:=True)> _
    Public Property NumSerieDispositivo As String

#End Region

End Class
