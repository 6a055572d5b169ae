' Contracts shared by the fiscal signing code. IFirmaFiscal signs any object with an X509
' certificate. Because Firmar returns nothing, the signed document, signature value and error text
' are read afterwards from properties. The entity interfaces pair IEntity status and error
' tracking with each data contract.
Option Strict On
Option Explicit On

Public Interface IFirmaFiscal
    Sub Firmar(Of T)(ObjetoTicketBAI As T, CertificadoFirma As Security.Cryptography.X509Certificates.X509Certificate2)

    ReadOnly Property DocumentoFirmado As String
    ReadOnly Property SignatureValue As String
    ReadOnly Property CadenaError As String

End Interface


Public Interface IConfigUsuarioEntity
    Inherits IEntity, IConfigUsuario


End Interface

Public Interface IUltimaNumeracionEntity
    Inherits IEntity, IUltimaNumeracion

End Interface


Public Interface IUltimaValidacionCloudEntity
    Inherits IEntity, IUltimaValidacionCloud


End Interface

#Region "Entidades"

Public Interface IResultadoFirmaEntity
    Inherits IEntity, IResultadoFirma, ICloneable

End Interface


#End Region


#Region "Contratos"

''' <summary>
''' Interface utilizada para devolver la info de las facturas leidas
''' </summary>
Public Interface IUltimaNumeracion


    Property Codigo() As String
    Property Excepcion() As Integer

    Property UltimaSerie() As String
    Property UltimoNumero() As String
    Property UltimaFirma() As String

    ''' <summary>
    ''' UltimaFecha is text here, while IUltimaValidacionCloud keeps it as a Date, so code that
    ''' moves values between the two must convert them.
    ''' </summary>
    Property UltimaFecha() As String
    Property UltimoTerminal() As String
End Interface

Public Interface IUltimaValidacionCloud

    Property Codigo() As String
    Property UltimaExcepcion() As Integer

    Property UltimaSerie() As String
    Property UltimoNumero() As String


    Property UltimaFecha() As Date
End Interface

#End Region
