' Holds one signature result in a form protobuf-net can serialize, and also marks it Serializable.
' The constructor taking an IResultadoFirmaEntity copies eight of its values.
' DocumentoFirmadoString turns the stored compressed bytes back into text.
Option Strict On
Option Explicit On
Option Infer Off

Imports System

Imports ProtoBuf

''' <summary>
''' Clase que "DATA TRANSFER OBJECT" / "TRANSPORT OBJECT"
''' Clase auxiliar para crear el envasado correspondiente a un archivo de Resultados de Firma 
''' </summary>
''' <remarks></remarks>
<Serializable(), ProtoContract()>
Public Class ResultadoFirmaOld

    ''' <summary>
    ''' Protobuf identifies members only by these tag numbers, so changing one makes data already
    ''' stored with it unreadable.
    ''' </summary>
    <ProtoMember(1, IsRequired:=True)> Public Property DocumentoFirmadoZIP() As Byte()

    <ProtoMember(2, IsRequired:=True)> Public Property Firma() As String

    <ProtoMember(3, IsRequired:=True)> Public Property Identificativo() As String

    <ProtoMember(4, IsRequired:=True)> Public Property CodigoQR() As String

    <ProtoMember(5, IsRequired:=True)> Public Property CodigoSeguimientoWeb() As String

    <ProtoMember(6, IsRequired:=True)> Public Property EstadoFacturaWeb() As EnumeracionesFiscales.TipoEstadoFactura

    <ProtoMember(7, IsRequired:=True)> Public Property FechaPresentacionWeb() As DateTime

    <ProtoMember(8, IsRequired:=True)> Public Property MensajeWeb() As String

    Sub New()
        'Necesario para ProtoBuf
    End Sub
    ''' <summary>
    ''' The eight properties are copied one by one with no null check, so a Nothing argument fails
    ''' on the first read.
    ''' </summary>
    Sub New(RFirma As IResultadoFirmaEntity)
        Me.DocumentoFirmadoZIP = RFirma.DocumentoFirmadoZIP
        Me.Firma = RFirma.Firma
        Me.Identificativo = RFirma.Identificativo
        Me.CodigoQR = RFirma.CodigoQR
        Me.CodigoSeguimientoWeb = RFirma.CodigoSeguimientoWeb
        Me.EstadoFacturaWeb = RFirma.EstadoFacturaWeb
        Me.FechaPresentacionWeb = RFirma.FechaPresentacionWeb
        Me.MensajeWeb = RFirma.MensajeWeb
    End Sub

    ''' <summary>
    ''' Any exception while unzipping yields Nothing instead, so callers must check for Nothing
    ''' before using the text.
    ''' </summary>
    Public Function DocumentoFirmadoString() As String
        Try
            Return CompresionCadenas.UnzipBytes(Me.DocumentoFirmadoZIP)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class
