' Holds the shipping contact and address of a combined-product order and can flatten them into one
' display line. The class is marked Serializable, so every private backing field is serialized.
' All properties are plain string holders with no validation. ComponerDireccionEnvio is the only
' behaviour, and it reads five of the seven fields. TelefonoEnvio and MailEnvio never appear in
' the composed text.
Imports System

<Serializable()>
Public Class ProductoCombinadoInfoDatosEnvio

    Private _PersonaContactoEnvio As String
    Public Property PersonaContactoEnvio() As String
        Get
            Return _PersonaContactoEnvio
        End Get
        Set(ByVal value As String)
            _PersonaContactoEnvio = value
        End Set
    End Property

    Private _DireccionEnvio As String
    Public Property DireccionEnvio() As String
        Get
            Return _DireccionEnvio
        End Get
        Set(ByVal value As String)
            _DireccionEnvio = value
        End Set
    End Property

    Private _CodigoPostalEnvio As String
    Public Property CodigoPostalEnvio() As String
        Get
            Return _CodigoPostalEnvio
        End Get
        Set(ByVal value As String)
            _CodigoPostalEnvio = value
        End Set
    End Property

    Private _PoblacionEnvio As String
    Public Property PoblacionEnvio() As String
        Get
            Return _PoblacionEnvio
        End Get
        Set(ByVal value As String)
            _PoblacionEnvio = value
        End Set
    End Property

    Private _ProvinciaEnvio As String
    Public Property ProvinciaEnvio() As String
        Get
            Return _ProvinciaEnvio
        End Get
        Set(ByVal value As String)
            _ProvinciaEnvio = value
        End Set
    End Property

    Private _TelefonoEnvio As String
    Public Property TelefonoEnvio() As String
        Get
            Return _TelefonoEnvio
        End Get
        Set(ByVal value As String)
            _TelefonoEnvio = value
        End Set
    End Property

    Private _MailEnvio As String
    Public Property MailEnvio() As String
        Get
            Return _MailEnvio
        End Get
        Set(ByVal value As String)
            _MailEnvio = value
        End Set
    End Property

    ''' <summary>
    ''' DireccionEnvio alone decides whether any text is produced: if it is Nothing or empty, the
    ''' result is String.Empty even when the other fields are filled. Otherwise String.Format fills
    ''' the template, and any other field that is Nothing prints as empty text. Example: contact
    ''' "Recepción", address "C/ Ejemplo 1", postal code "28001", town "Madrid", province "Madrid"
    ''' gives "Recepción | C/ Ejemplo 1. 28001 - Madrid, Madrid (España)".
    ''' </summary>
    Public Function ComponerDireccionEnvio() As String
        If Not String.IsNullOrEmpty(Me.DireccionEnvio) Then
            Return String.Format("{0} | {1}. {2} - {3}, {4} (España)", Me.PersonaContactoEnvio, Me.DireccionEnvio, Me.CodigoPostalEnvio, Me.PoblacionEnvio, Me.ProvinciaEnvio)
        Else
            Return String.Empty
        End If
    End Function

End Class
