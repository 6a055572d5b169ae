' Supplies fixed authentication values: a secret key given as the UTF-8 bytes of a constant
' string, plus constant audience and issuer strings; every SecretKey read builds a new array.
Imports System.Text
Public Class DatosAutenticacion

    Public ReadOnly Property SecretKey As Byte()
        Get
            Return Encoding.UTF8.GetBytes("<JWT_SECRET_KEY>")
        End Get
    End Property

    Public ReadOnly Property Audience As System.String
        Get
            Return "audiencia_customer_and_food"
        End Get
    End Property

    Public ReadOnly Property Issuer As System.String
        Get
            Return "tpv_bdp_net"
        End Get
    End Property

End Class
