Imports System.ComponentModel.DataAnnotations

Namespace ServiciosAutofactura.Requests
    ''' <summary>
    ''' Point-of-sale product data sent inside the establishment configuration.
    ''' </summary>
    <Serializable>
    Public Class PosData_DTO
        ''' <summary>
        ''' Version de la POS
        ''' </summary>
    Public Property Version As String
        ''' <summary>
        ''' Product Type
        ''' </summary>
    Public Property ProductType As EnumBdpProduct

        ''' <summary>
        ''' The values are fixed at 0 and 1. If they are sent as numbers, renumbering would change
        ''' what is sent.
        ''' </summary>
        Public Enum EnumBdpProduct
            ''' <summary>
            ''' BdpNet
            ''' </summary>
            BdpNet = 0
            ''' <summary>
            ''' VellaLio
            ''' </summary>
            VellaLio = 1
        End Enum
    End Class
End Namespace
