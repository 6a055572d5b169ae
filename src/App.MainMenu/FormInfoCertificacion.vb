' Declares one private Perifericos.HAL_Balanza field, balanza, on this partial form class.
Partial Public Class FormInfoCertificacion

    Private balanza As Perifericos.HAL_Balanza

End Class
