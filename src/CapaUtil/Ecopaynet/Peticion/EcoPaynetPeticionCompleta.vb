' Defines the request payloads sent to the payment terminal as objects whose public properties
' Newtonsoft.Json can serialize under the same names. Small section classes (header, options,
' financial, transaction request, NFC tag read, signature capture and its options, print ticket)
' are combined into request classes. PeticionCompleta exposes every section and sets none of them.
' EcopaynetPeticionVenta, EcopaynetPeticion_Devolucion and EcopaynetPeticion_Impresion fill header
' and either financial or print_ticket in their constructors and leave their other sections as
' Nothing. Amounts are sent as whole hundredths of the Decimal passed in.
Imports Newtonsoft.Json

Namespace Ecopaynet.Peticion

<Serializable> _
Public Class EcopaynetPeticion_Header
    Public Property operation As String = ""
    Public Property printing As String
End Class

<Serializable> _
Public Class EcoPaynetPeticion_Options
    Public Property refund_type As String = "0"
    Public Property copy_of_ticket As String
    Public Property donation As String
    Public Property signature_capture As String
    Public Property language As String
    Public Property signature_capture_options As EcoPaynetPeticion_Signature_capture_options
End Class

<Serializable> _
Public Class EcoPaynetPeticion_Financial
    ''' <summary>
    ''' Integer count of hundredths; the request constructors below fill it by scaling a Decimal.
    ''' </summary>
    Public Property amount As Integer = 0
    ''' <summary>
    ''' The brackets let the property be named date, a VB keyword, so the serialized key is still
    ''' date.
    ''' </summary>
    Public Property [date] As String
    Public Property authorization_code As String
    Public Property operation_number As String
    Public Property ticket_number As String
    Public Property identity_card As String
    Public Property pin_box As String
    Public Property verify_pan As String
End Class

<Serializable>
Public Class EcoPaynetPeticion_Transaction_request
    Public Property terminal As String = "0"
    Public Property date_max As String = ""
End Class

<Serializable>
Public Class EcoPaynetPeticion_NFC_tag_read
    Public Property line_1 As String = ""
    Public Property line_2 As String = ""
    Public Property line_3 As String = ""
    Public Property button_cancel As String = "Cancelar"
    Public Property timeout As Integer
End Class

<Serializable> _
Public Class EcoPaynetPeticion_Signature_capture
    Public Property line_1 As String = ""
    Public Property line_2 As String = ""
    Public Property box_text As String = ""
    Public Property button_ok As String = "Aceptar"
    Public Property button_cancel As String = "Cancelar"
    Public Property timeout As Integer
    Public Property button_additional_data As String = "Cancelar"
    Public Property additional_data As String = ""
End Class

<Serializable> _
Public Class EcoPaynetPeticion_Signature_capture_options
    Public Property file_path As String = ""
    Public Property file_name As String = ""
    Public Property sign_destiny As String = "2"
End Class

''' <summary>
''' Carries every section at once and has no constructor, so each section property is Nothing until
''' the caller assigns it; signature_capture_options exists both here and inside options.
''' </summary>
<Serializable> _
Public Class PeticionCompleta
    Public Property reference As String = ""
    Public Property header As EcopaynetPeticion_Header
    Public Property options As EcoPaynetPeticion_Options
    Public Property financial As EcoPaynetPeticion_Financial
    Public Property transaction_request As EcoPaynetPeticion_Transaction_request
    Public Property nfc_tag_read As EcoPaynetPeticion_NFC_tag_read
    Public Property signature_capture As EcoPaynetPeticion_Signature_capture
    Public Property signature_capture_options As EcoPaynetPeticion_Signature_capture_options

End Class

<Serializable> _
Public Class EcopaynetPeticionVenta
    Public Property reference As String = ""
    Public Property header As EcopaynetPeticion_Header
    Public Property options As EcoPaynetPeticion_Options
    Public Property financial As EcoPaynetPeticion_Financial

    ''' <summary>
    ''' The amount is importe times 100 converted with CInt, which rounds halves to even: 12.345
    ''' gives 1234.5 and then 1234, while 12.355 gives 1236. CInt throws OverflowException once the
    ''' scaled value passes Integer.MaxValue, that is for importe above 21474836.47. options is left
    ''' as Nothing.
    ''' </summary>
    Public Sub New(ByVal ref As String, importe As Decimal, numticket As String)

        Me.reference = ref
        Me.header = New EcopaynetPeticion_Header() With {.operation = "01", .printing = "1"}
        Me.financial = New EcoPaynetPeticion_Financial() With {.amount = CInt(importe * 100), .ticket_number = numticket}
    End Sub
End Class

<Serializable> _
Public Class EcopaynetPeticion_Devolucion
    Public Property reference As String = ""
    Public Property header As EcopaynetPeticion_Header
    Public Property options As EcoPaynetPeticion_Options
    Public Property financial As EcoPaynetPeticion_Financial
    Public Sub New(ByVal ref As String, importe As Decimal, op_number As String, auth_code As String, fecha As DateTime)

        Me.reference = ref
        Me.header = New EcopaynetPeticion_Header() With {.operation = "02", .printing = "1"}
        ' fecha is written as six digits, two each for day, month and year, with no separators.
        ' The amount is scaled the same way as in the sale constructor, and op_number and
        ' auth_code are stored without checks.
        Me.financial = New EcoPaynetPeticion_Financial() With {.amount = CInt(importe * 100), .operation_number = op_number, .authorization_code = auth_code, .[date] = fecha.ToString("ddMMyy")}

    End Sub

End Class
<Serializable>
Public Class EcoPaynetPeticion_print_ticket
    Public Property title As String
    Public Property ticket As String
    Public Property ticket_copy As String
    Public Property images As List(Of String)
End Class

<Serializable>
Public Class EcopaynetPeticion_Impresion
    Public Property reference As String
    Public Property header As EcopaynetPeticion_Header
    Public Property print_ticket As EcoPaynetPeticion_print_ticket
    ''' <summary>
    ''' The ticket text is the builder's content at this moment. The images list object is stored as
    ''' passed, so later changes the caller makes to that list show up in this request.
    ''' </summary>
    Public Sub New(ByVal ref As String, sb As Perifericos.StringBuilderImpresion, images As List(Of String))
        Me.reference = ref
        Me.header = New EcopaynetPeticion_Header() With {.operation = "34"}
        Me.print_ticket = New EcoPaynetPeticion_print_ticket() With {.images = images, .ticket = sb.ToString(), .title = "Imprimiendo Documento"}
    End Sub

    Public Sub New(ByVal ref As String, img As Image)
        Me.reference = ref
        Me.header = New EcopaynetPeticion_Header() With {.operation = "34"}
        Dim memoryStream As New IO.MemoryStream()
        img.Save(memoryStream, System.Drawing.Imaging.ImageFormat.Png)
        Dim sb As New System.Text.StringBuilder()
        ' Save leaves the position at the end of the stream. Rewinding to zero is what lets the
        ' loop below read the bytes; without it the image string would be empty.
        memoryStream.Position = 0
        ' Each byte becomes two uppercase hex digits, so an image of n bytes gives a string of 2n
        ' characters; for example, bytes 0x0A and 0xFF give 0AFF.
        While memoryStream.Position < memoryStream.Length
            sb.Append(CByte(memoryStream.ReadByte()).ToString("X2"))
        End While
        ' ticket is set to Nothing, so only the hex-encoded image is sent, as the single entry of
        ' images.
        Me.print_ticket = New EcoPaynetPeticion_print_ticket() With {.images = New List(Of String) From {sb.ToString}, .ticket = Nothing, .title = "Imprimiendo Documento"}
    End Sub

End Class
End Namespace
