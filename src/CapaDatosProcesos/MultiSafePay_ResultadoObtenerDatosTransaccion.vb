''' <summary>
''' Serializable object tree for a transaction-details reply from MultiSafePay. A success flag and
''' an error code and text sit beside a data object. That object nests the customer, the payment
''' details, a list of payment methods and a related-transactions object, which carries a list of
''' cost records. Every member is an auto-property with no logic, so outside code fills and reads
''' the whole graph. Every number and date inside data is nullable, so a missing value can stay
''' Nothing instead of becoming zero or the minimum date.
''' </summary>
<Serializable()>
Public Class MultiSafePay_ResultadoObtenerDatosTransaccion

    Public Property success As Boolean
    Public Property data As ResponseData
    ''' <summary>
    ''' Unlike the nullable numbers inside data, this is a plain Integer, so it reads 0 whenever it
    ''' was never set.
    ''' </summary>
    Public Property error_code As Integer
    Public Property error_info As String

    <Serializable()>
    Public Class ResponseData

        Public Property amount As Integer?
        Public Property amount_refunded As Integer?
        Public Property created As Date?
        Public Property currency As String
        Public Property customer As ResponseData_Customer
        Public Property description As String
        Public Property fastcheckout As String
        ''' <summary>
        ''' Held as one string rather than a list or object, so any structure it carries is left
        ''' unparsed here.
        ''' </summary>
        Public Property items As String
        Public Property modified As Date?
        Public Property order_id As String
        Public Property payment_details As ResponseData_Payment_Details
        ''' <summary>
        ''' Starts as Nothing rather than an empty list until something assigns it, so readers
        ''' should check it before iterating.
        ''' </summary>
        Public Property payment_methods As List(Of ResponseData_Payment_Methods)
        Public Property reason As String
        Public Property reason_code As String
        ''' <summary>
        ''' A single object despite the plural name; its costs list holds ResponseData_Cost entries.
        ''' </summary>
        Public Property related_transactions As ResponseData_Related_Transaction
        Public Property status As String
        Public Property financial_status As String
        ''' <summary>
        ''' Declared Long?, while ResponseData_Cost uses Integer? for its transaction ids, so an id
        ''' above Integer.MaxValue fits here but not in a cost record.
        ''' </summary>
        Public Property transaction_id As Long?
        Public Property var1 As String
        Public Property var2 As String
        Public Property var3 As String

        <Serializable()>
        Public Class ResponseData_Customer
            Public Property address1 As String
            Public Property address2 As String
            Public Property house_number As String
            Public Property zip_code As String
            Public Property city As String
            Public Property state As String
            Public Property country As String
            Public Property country_name As String
            Public Property email As String
            Public Property first_name As String
            Public Property last_name As String
            Public Property gender As String
            Public Property birthday As String
            Public Property locale As String
            Public Property phone As String
            Public Property phone1 As String
            Public Property phone2 As String
            Public Property ip_address As String
            Public Property forwarded_ip As String
            Public Property user_agent As String
            Public Property referrer As String
            Public Property reference As String
        End Class
        <Serializable()>
        Public Class ResponseData_Payment_Details
            Public Property account_bic As String
            Public Property account_holder_name As String
            Public Property account_iban As String
            Public Property account_id As Integer?
            Public Property authorization_code As Integer?
            Public Property card_acceptor_id As Integer?
            Public Property card_acceptor_location As String
            Public Property card_acceptor_name As String
            Public Property card_expiry_date As Integer?
            Public Property card_funding As String
            Public Property card_product As String
            Public Property card_product_type As String
            Public Property card_program As String
            Public Property external_transaction_id As String
            Public Property issuer_id As String
            Public Property recurring_flow As String
            Public Property recurring_id As String
            Public Property recurring_model As String
            ''' <summary>
            ''' Square brackets escape the keyword Type, so the property is named type both in code
            ''' and through reflection.
            ''' </summary>
            Public Property [type] As String
        End Class
        ''' <summary>
        ''' Reached only through ResponseData_Related_Transaction.costs within this graph.
        ''' </summary>
        <Serializable()>
        Public Class ResponseData_Cost
            Public Property amount As Integer?
            Public Property currency As String
            Public Property order_id As String
            Public Property reference_order_id As String
            Public Property description As String
            Public Property transaction_id As Integer?
            Public Property reference_transaction_id As Integer?
            Public Property [type] As String
            Public Property created As Date?
            Public Property modified As Date?
            Public Property status As String
        End Class
        ''' <summary>
        ''' Repeats the account and card fields of ResponseData_Payment_Details, but adds a
        ''' per-entry amount, currency, status and last4.
        ''' </summary>
        <Serializable()>
        Public Class ResponseData_Payment_Methods
            Public Property account_bic As String
            Public Property account_holder_name As String
            Public Property account_iban As String
            Public Property account_id As Integer?
            Public Property amount As Integer?
            Public Property card_expiry_date As Integer?
            Public Property currency As String
            Public Property description As String
            Public Property external_transaction_id As String
            Public Property last4 As Integer?
            Public Property payment_description As String
            Public Property status As String
            Public Property [type] As String
        End Class
        <Serializable()>
        Public Class ResponseData_Related_Transaction
            Public Property amount As Integer?
            Public Property costs As List(Of ResponseData_Cost)
            Public Property created As Date?
        End Class


    End Class

End Class
