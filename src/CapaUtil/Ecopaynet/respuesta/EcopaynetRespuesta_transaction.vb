' Serializable holder of a transaction result as plain string properties, with no behavior of its
' own. Every field, including amount, datetime and currency_decimals, stays text, so callers must
' parse and format the values themselves.
Namespace Ecopaynet.respuesta
<Serializable()> _
Public Class EcopaynetRespuesta_transaction

    Public Property amount As String

    Public Property arc_code As String

    Public Property authorization_code As String

    Public Property bank_name As String

    Public Property card_aid As String

    Public Property card_aid_label As String

    Public Property card_pan As String

    Public Property card_sequence_number As String

    Public Property commerce_address As String

    Public Property commerce_name As String

    Public Property commerce_number As String

    Public Property currency_code As String


    Public Property currency_decimals As String


    Public Property currency_label As String


    Public Property cvmr As String


    Public Property datetime As String


    Public Property denied_code As String


    Public Property denied_description As String


    Public Property hash As String


    Public Property operation_number As String


    ''' <summary>
    ''' This name is in camel case, unlike the snake_case names around it, so any code matching
    ''' these names by string must use this exact form.
    ''' </summary>
    Public Property readingType As String


    Public Property reference As String


    Public Property serial_number As String


    Public Property transaction_number As String


    ''' <summary>
    ''' type is also a string; this class enforces no set of allowed values.
    ''' </summary>
    Public Property type As String


End Class
End Namespace
