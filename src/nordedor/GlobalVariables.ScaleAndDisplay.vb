Imports System.IO.Ports

Module GlobalVariables

    Public display_state As Integer

    ''' <summary>
    ''' These GUIDs must match the ComClass attributes; GFuncCid is the same as the one on
    ''' GlobalFunctions.
    ''' </summary>
    Public DisplayCid = "6015D486-F4E8-3AA5-87A6-377D8D989B80"
    Public MelreliaListCid = "CB3E04DD-A3F8-3CE2-980D-4EB07A49C964"
    Public GFuncCid = "85C0EA5B-F6B5-3570-A1C0-B4B62E261264"


    'waiting responses
    Public waitingAnswer_id As Integer = 0
    ''' <summary>
    ''' Used by Send_Message: codes holds the questions still waiting, and answers holds the
    ''' replies, keyed by the same code.
    ''' </summary>
    Public waitingAnswer_codes As New Hashtable
    Public waitingAnswer_answers As New Hashtable

    Public actual_prod_type As Integer = 1
    Public txtixverention_timer As Integer = 5000  '5 seconds
    Public txtixverention As Integer = 0 'if 1 then go
    Public txtlastsend As String = "????????"
    Public interactions As Integer = 10
    Public numbercycles As Integer = 40 'max number of cicles it does ot solve make it make 

    Public minNumberOfCycles As Integer = 40 ' old default value 40 min num of cycles to go trhough in scale when listener thread active
    Public maxNumberOfCycles As Integer = 200 ' max num of cycles to go trhough in scale when listener thread active

    Public adc200Old As Integer = 0


    Public enc_key As String = "ENCRYPTION_KEY_PLACEHOLDER"
    Public dllHubScale As Boolean = False '<<<<<IMPORTANTE
    Public lastReceived As String = ""

    ''' <summary>
    ''' While this is Nothing, weight forwarding fails silently and the display shows nothing.
    ''' </summary>
    Public display_serialport As ClientDisplay 'IMPORTANTE - ESP003 - Display connected to serial port
    Public peso_serial As String 'peso fornecido pelo display
    ''' <summary>
    ''' Also picks the encoding Send_Message uses: 0 is UTF-16, any other value is the system
    ''' default.
    ''' </summary>
    Public adctype As Integer = 0 '0 for ADC180, 1 for ADC200
    Public peso_minimo As Double = 0.2
    Public porta_com As Integer = 4
    Public is_listening As Integer = 0
    Public last_get_peso As Date
    Public codigo_artigo As Integer
    Public can_register As Boolean = True
    Public last_weight As Double = 0.0
    Public weight_type As Integer = 0
End Module
