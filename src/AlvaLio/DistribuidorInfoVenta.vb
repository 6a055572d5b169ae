' Serializable record of a distributor's sales settings: credit-limit state, VAT rate, wholesale
' flag, purchase blocks and shipping contact fields. ComponerDireccionEnvio joins the shipping
' fields into one line.
Imports System

<Serializable>
Public Class DistribuidorInfoVenta
    Public Property CodigoDistribuidor As String
    Public Property VentaWeb As Boolean
    ''' <summary>
    ''' Starts as an empty string, while the other String properties start as Nothing.
    ''' </summary>
    Public Property DescripcionTipoVentaAdicional As String = ""
    Public Property ControlLimiteCredito As Boolean
    Public Property LimiteCreditoDisponibleSinIVA As Decimal
    Public Property LimiteCreditoSuperado As Boolean
    Public Property IVA_Aplicable As Decimal
    Public Property EsMayorista As Boolean
    Public Property PersonaContactoEnvio As String
    Public Property DireccionEnvio As String
    Public Property CodigoPostalEnvio As String
    Public Property PoblacionEnvio As String
    Public Property ProvinciaEnvio As String
    Public Property TelefonoEnvio As String
    Public Property MailEnvio As String
    Public Property BloquearCompraRegistros As Boolean
    Public Property BloquearCompraSubscripciones As Boolean
    Public Property BloquearCompraProductoCombinado As Boolean

    Public Function ComponerDireccionEnvio() As String
        ' Only DireccionEnvio is tested, so if it is empty the result is empty even when other
        ' shipping fields are set.
        If Not String.IsNullOrEmpty(DireccionEnvio) Then
            ' Nothing fields interpolate as empty text, so a contact C, street S, postcode 28001
            ' and town and province Madrid give "C | S. 28001 - Madrid, Madrid (España)".
            Return $"{PersonaContactoEnvio} | {DireccionEnvio}. {CodigoPostalEnvio} - {PoblacionEnvio}, {ProvinciaEnvio} (España)"
        Else
            Return String.Empty
        End If
    End Function
End Class
