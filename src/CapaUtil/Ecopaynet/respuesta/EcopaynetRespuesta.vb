Namespace Ecopaynet.respuesta

    ''' <summary>
    ''' The reply classes keep every value as the text received. Amounts, dates, times and
    ''' True/False flags are not parsed here, so callers must convert them before use.
    ''' </summary>
    <Serializable()>
    Public Class EcopaynetRespuesta_Header

        ''' <summary>
        ''' Turns a service error code into "code - text". Nothing or an empty string gives an empty
        ''' string. Text that is not an integer gives the unknown-code message, e.g. "abc" gives
        ''' "Código de error 'abc' desconocido".
        ''' </summary>
        Public Overloads Shared Function DameDescripcionError(ByVal strCoderror As String) As String
            If String.IsNullOrEmpty(strCoderror) Then Return ""
            Dim nCoderror As Integer = -1
            ' Integer.TryParse also fails on values outside the Int32 range, so "99999999999" gets
            ' the unknown-code message, not the platform error. Surrounding spaces and a leading
            ' sign are accepted, so " 8005 " is found.
            If Integer.TryParse(strCoderror, nCoderror) = False Then Return String.Format("Código de error '{0}' desconocido", strCoderror)

            ' The table is built anew on every call. Its keys must stay unique, because a repeated
            ' key throws ArgumentException here and every call would then fail.
            Dim dicMotivos As New Dictionary(Of Integer, String) From { _
                 { 2004, "Sin conexión al centro autorizador" }, _
                 { 8003, "Lectura de la tarjeta rechazada" }, _
                 { 8004, "No conecta con la pasarela de pago" }, _
                 { 8005, "Operación cancelada por el usuario" }, _
                 { 8006, "La pasarela de pago no responde" }, _
                 { 8007, "ecopayPOS Service ocupado" }, _
                 { 8009, "Terminal sin configuración" }, _
                 { 8100, "Petición no válida" }, _
                 { 8101, "Petición no disponible" }, _
                 { 8102, "En al caso de usar el parámetro <Número de Ticket>, se ha repetido el último" }, _
                 { 8103, "En caso de una petición de la última boleta cuanto ésta no existe." }, _
                 { 8104, "Se ha cambiado el terminal" }, _
                 { 8201, "Terminal no responde" }, _
                 { 8202, "Terminal no conectado" }, _
                 { 8203, "Cancelado por el terminal" }, _
                 { 8204, "Denegada por la tarjeta" }, _
                 { 8205, "Se ha retirado la tarjeta chip antes de terminar la operación" }, _
                 { 8206, "No se ha podido realizar la operación indicada" }, _
                 { 8207, "Transacción aceptada y posteriormente anulada" }, _
                 { 8208, "Transacción aceptada y se ha intentado anular. Será anulada cuando se realice otra operación" }, _
                 { 8209, "Terminal sin identificar" }, _
                 { 8210, "Terminal ocupado" }, _
                 { 8211, "Error en el terminal" }, _
                 { 8300, "Se ha pedido el último ticket, y éste no existe o no se pudo leer" }, _
                 { 8301, "No se ha establecido la conexión HTTP o se ha producido algún error en el diálogo" } _
                }
            If dicMotivos.ContainsKey(nCoderror) Then
                ' The parsed number is printed, not the original text, so "08005" comes back as
                ' "8005 - Operación cancelada por el usuario".
                Return String.Format("{0} - {1}", nCoderror, dicMotivos(nCoderror))
            End If

            ' Any other integer, including 0 and negatives, ends here, e.g. "9999" gives "9999 -
            ' Error de plataforma o centro autorizador".
            Return String.Format("{0} - Error de plataforma o centro autorizador", nCoderror)
        End Function

#Region "BEG_115: 02/10/2023"
        Public Property operation() As String
        Public Property result() As String 'Indica si la petición que se ha realizado se ha podido llevar a cabo o no.
        'Valores posibles -> Ok (ha realizado la petición sin problemas), Denied (la petición no ha podido llevarse a cabo).
        Public Property error_code() As String ' Código del error por el que se ha rechazado la petición.
        Public Property error_message() As String ' Descripción del error por el que se ha rechazado la petición.
#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_Financial

#Region "BEG_115: 02/10/2023"
        Public Property amount() As String 'Importe de la operación, contiene  la parte entera y la parte decimal
        Public Property bank_name() As String 'Nombre del banco emisor
        Public Property bank_csb() As String 'CSB de la transacción.
        ''' <summary>
        ''' Date is a reserved word in Visual Basic, so the brackets are needed. The property is
        ''' still named date, as it is in EcopaynetRespuesta_donations.
        ''' </summary>
        Public Property [date]() As String 'Fecha de la operación.
        Public Property time() As String 'Hora de la operación. 
        Public Property card_cardholder_name() As String 'Nombre del titular de la tarjeta.
        Public Property card_pan() As String 'Pan de la tarjeta.
        Public Property identity_card() As String 'Si se ha leído la banda de una ID, contiene el número del DNI
        Public Property authorization_code() As String
        Public Property operation_number() As String
        Public Property operation_type_label() As String 'Tipo de operación
        Public Property emv_transaction() As String 'Contiene True / False en función de si la operación se ha realizado con un chip o no
        Public Property reading_type() As String

        Public Property card_type() As String 'Tipo de tarjeta
        Public Property card_mark() As String 'Marca de la tarjeta
        Public Property account_balance() As String 'Saldo de la cuenta asociada a la tarjeta que ha realizado la transacción
        Public Property accounting_session() As String 'Sesión contable
        Public Property accounting_date() As String 'Fecha contable
        Public Property bank_identity_number() As String 'CIF del banco
        Public Property points_consumed() As String 'Puntos consumidos con la transacción
        Public Property points_balance() As String 'Puntos disponibles de la tarjeta
        Public Property points_in_currency() As String 'Total de puntos canjeados a la moneda del comercio
#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_Commerce

#Region "BEG_115: 02/10/2023"
        Public Property commerce_name() As String 'Nombre del comercio
        Public Property commerce_address() As String 'Dirección del comercio
        Public Property commerce_town() As String 'Población del comercio
        Public Property commerce_province() As String 'Provincia del comercio
        Public Property fuc_number() As String 'FUC del comercio
        Public Property terminal_serial_number() As String 'Número serie del terminal
        Public Property currency_code() As String
        Public Property currency_name() As String
        Public Property commerce_identity_number() As String 'CIF del comercio
        Public Property terminal_number() As String 'Número de terminal
#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_terminal_configuration

#Region "BEG_115: 02/10/2023"
        Public Property ecopaypos_version() As String 'Versión del ecopayPOS Service
        Public Property commerce_name() As String
        Public Property commerce_number() As String
        Public Property commerce_address() As String
        Public Property terminal_serial_number() As String
        Public Property terminal_application_name() As String
        Public Property terminal_version() As String
        Public Property terminal_keys_version() As String
#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_Emv

#Region "BEG_115: 02/10/2023"
        Public Property card_aid_label() As String 'Si la operación se ha efectuado con un chip, contiene el UUAI de la tarjeta.
        Public Property card_aid() As String
        Public Property arc() As String ' Valor del chip EMV relativo a lo que ha sucedido con la tarjeta.
        Public Property pin_requested() As String 'Se ha requerido PIN en la operación. True | False
        Public Property signature_required() As String 'Se ha requerido firma.
        Public Property verified_by_device() As String 'Ha sido verificado por el dispositivo
        Public Property card_sequence_number() As String 'Contiene el número el número de secuencia de la tarjeta. Si el campo no devuelve ningún valor significa que el chip ha devuelto un error al leer el número de secuencia.
        Public Property denied_text() As String 'Contiene la descripción de la denegación si la operación ha sido denegada.
#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_donations

#Region "BEG_115: 02/10/2023"
        Public Property result() As String ' Result -> Indica si la petición que se ha realizado se ha podido llevar a cabo o no. Ok | Denied
        Public Property denied_code() As String ' Denied_code -> Si la petición no ha sido tratada y ha sido denegada, indica el motivo
        Public Property denied_description() As String ' Denied_description -> Descripción del motivo por el que se ha denegado la petición
        Public Property commerce_number() As String ' Commerce_number -> Número del comercio que ha realizado la donación
        Public Property amount() As String ' Amount -> Importe de la donación
        Public Property [date]() As String ' Date -> Fecha en que se ha procesado la donación
        Public Property time() As String ' Time -> Hora en según el terminal que ha procesado la donación
        Public Property authorization_code() As String ' Authorization_code -> Código de autorización de la donación
        Public Property operation_number() As String ' Operation_number -> Numero de la operación de la donación
        Public Property bank_name() As String ' Bank_name -> Nombre del banco emisor de la donación
        Public Property donation_entity() As String ' Donation_entity -> Nombre de la entidad a la que se ha destinado el donativo

#End Region

    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_Ticket_Commerce
#Region "BEG_115: 02/10/2023"
        Public Property ticket() As String
#End Region
    End Class


    <Serializable()>
    Public Class EcopaynetRespuesta_Ticket_Cardholder

#Region "BEG_115: 02/10/2023"
        Public Property ticket() As String
#End Region

    End Class


    ''' <summary>
    ''' For binary serialization, EcopaynetRespuesta_transaction must also be marked serializable,
    ''' or serializing this object fails.
    ''' </summary>
    <Serializable()>
    Public Class EcopaynetRespuesta_transactions

        ''' <summary>
        ''' A new instance always starts with an empty, non-null list and count 0. Nothing here
        ''' keeps count equal to transactions.Count, so whoever fills the list must also set count.
        ''' </summary>
        Public Sub New()
            count = 0
            transactions = New List(Of EcopaynetRespuesta_transaction)
        End Sub

#Region "BEG_115: 02/10/2023"
        Public Property count() As Integer
        Public Property transactions() As List(Of EcopaynetRespuesta_transaction)
#End Region

    End Class

End Namespace
