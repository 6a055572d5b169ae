' Data classes for two loyalty services: the Zuplyit part describes a consumption (series, number,
' total) carrying a member's rewards and the status/reason reply, while the Zerosix part describes
' member, card, voucher and visit records. The types only hold properties and nest one another:
' Consumo holds a Loyalty_Zuplyit, MemberDetails holds Vouchers, CardDetails holds StatutoryInfo,
' and Visit holds VisitDetails.
Imports CapaDatos
Imports CapaUtil
Imports PasarelasModel

Namespace Loyalty.Zuplyit

    <Serializable()> _
    Public Class Consumo
        Public Property series As String
        Public Property number As Integer
        ''' <summary>
        ''' Single, so totals are single-precision floats, unlike the Decimal amounts in the Zerosix
        ''' classes.
        ''' </summary>
        Public Property total As Single
        Public Property loyalty As Loyalty_Zuplyit
    End Class

    ''' <summary>
    ''' Clase auxiliar para la deserialización.
    ''' </summary>
    <Serializable()> _
    Partial Public Class Miembro
        Implements IMiembroFidelizacionRENVERELConverter


        ''' <summary>
        ''' Miembro has the same two properties as Loyalty_Zuplyit.
        ''' </summary>
        Public Property member_id As String
        Public Property rewards As List(Of Reward)

    End Class

    <Serializable()> _
    Public Class Loyalty_Zuplyit
        Public Property member_id As String
        Public Property rewards As List(Of Reward)
    End Class


    ''' <summary>
    ''' Respuesta de consumos de tarjeta o envio de factura
    ''' </summary>
    <Serializable()> _
    Public Class ConsumoResponse
        ''' <summary>
        ''' Free text; no allowed values are checked here.
        ''' </summary>
        Public Property status As String
        Public Property reason As String
    End Class

End Namespace

Namespace Loyalty.Zerosix

    <Serializable()> _
    Public Class MemberDetails
        Public Property card_url As String
        Public Property member_summary As String
        Public Property available_vouchers As List(Of Voucher)
    End Class


    <Serializable()> _
    Public Class CardDetails
        Public Property url As String
        Public Property reference As String
        Public Property statutory_info As StatutoryInfo
    End Class


    <Serializable()> _
    Public Class StatutoryInfo
        Public Property status_points_balance As Decimal
        Public Property current_status_name As String
        Public Property status_points_for_next_status As Decimal
        Public Property next_status_name As String
    End Class


    <Serializable()> _
    Public Class Voucher
        Public Property url As String
        Public Property code As String
        Public Property unit As String
        Public Property value As Decimal
        Public Property name As String
        ''' <summary>
        ''' Kept as text, not parsed, while Visit.date is a Date.
        ''' </summary>
        Public Property expiration_date As String
        Public Property external_id As String
        Public Property external_ids As List(Of String)
        ''' <summary>
        ''' A string, although the voucher value is a Decimal.
        ''' </summary>
        Public Property minimum_amount As String
    End Class


    <Serializable()> _
    Public Class Visit
        Public Property reference As String
        Public Property card As String
        ''' <summary>
        ''' Brackets are needed because Date is a Visual Basic keyword.
        ''' </summary>
        Public Property [date] As Date
        Public Property price As Decimal
        Public Property details As VisitDetails
        Public Property used_vouchers As List(Of String)
    End Class


    <Serializable()> _
    Public Class VisitDetails
        Public Property items As List(Of VisitItem)
    End Class

End Namespace
