Imports System.IO
Imports System.Net.Sockets
''' <summary>
''' These are process-wide: every Display instance, the timers and the serial event threads share
''' one copy of each value.
''' </summary>
Module GlobalVariables

#Region "Display"
    Public display_sent As String = ""
    ''' <summary>
    ''' Set_Start sets this to 1 and Set_Stop to 0. It stays at -1 until Set_Start runs.
    ''' </summary>
    Public display_state As Integer = -1 '0 - not inited 1- inited 2- reinited
    Public value_to_write As String = ""
    Public actual_prod_type As Integer = Display.tipo_produto.kilograma ' tipo de produto a pesar
#End Region

#Region "CLIENT"
    'ATTENTION : CONSTANTS
    Public preco_por_minuto As String 'Float
    Public tempo_limite As String ' Integer
    Public tempo_inicio As String ' Integer
    Public min_cash As Integer 'Integer
    Public preco_imp As String
    Public preco_emp As String

    'Modo movimentacao
    Public modo_movimentacao As String ' Integer
    Public modo_pesagem As String 'Integer

    Public impressao_factura_doada As Integer 'Boolean
    Public impressao_factura_paga As Integer 'Boolean
    Public impressao_descricao_bens As Integer 'Boolean
    Public pago_sem_doacao As Integer 'Boolean
    Public empresa_utilizadora As String
    Public empresa_associada As String
    Public nomeGestPart As String
    Public empresa_impressora As String
    Public atv_tecla_doacao As Integer ' Boolean
    Public client_actual_screen As Integer ' 1 -(caso activado, mostra como inicial a selecao da doacao), 0 - caso contrario
#End Region

#Region "Serial Port"
    Public interpretation_needed As Boolean
    Public listener_started As Boolean = False
    ''' <summary>
    ''' Get_Peso compares against this to tell whether the caller is polling within 500 ms.
    ''' </summary>
    Public last_get_peso As DateTime = Now 'used for negative weight value handler
    Public peso_serial As String
    Public peso_minimo As Double 'in KG, used to open the relay
    Public porta_com As Integer 'depois de arranque ir verificar se o Ficheiro existe,
    Public globalserial As IO.Ports.SerialPort
#End Region


#Region "ADC"
    Public adctype As Integer  ' 0- global 1-adc200
    Public numbercycles As Integer
    Public minNumberOfCycles As Integer
    ''' <summary>
    ''' Any nonzero value selects the two-decimal price format in Set_PLU.
    ''' </summary>
    Public adc200Old As Integer = 0 '1 old version, no price with 4 decimal plus no argument at the get_plu command
#End Region

#Region "Uniformização da leitura da balanca entre os vários softwares"
    Public timer_receive_info As Integer 'ms
    Public last_weight As Double = 0
    ''' <summary>
    ''' With 1, Get_Peso keeps a positive weight only while can_register allows it or polling stays
    ''' within 500 ms.
    ''' </summary>
    Public weight_type As Integer 'if 0 reads the weight with the relay otherwise read and compares with the value in memory(HubScale)
    Public can_register As Boolean = False
#End Region

#Region "Cliente Ticket"

    Public calc_single_weight As Integer
    Public calc_single_price_ref As Integer
    Public calc_single_tare_val As Integer
    Public calc_single_pvp_unt_val As Integer
    Public calc_single_amount_val As Integer
#End Region

    Public Class ErrHandler
        Public Const SUCCESS As Integer = 0
        Public Const ERROR_COMM_PORT_OPTIONS As Integer = 1

    End Class

#Region "ComDisplay"
    Public valid As Boolean = True
    Public porta_PPI As Integer ' Porta do PPI usado no Display para enviar informacao para o operador.
    Public display_serialport As ClientDisplay 'CLIENT DISPLAY
#End Region

#Region "Actual Product"
    Public codigo_artigo As Integer

#Region "DLL_HUB"
    Public hub_serial As String
    ''' <summary>
    ''' Written on the serial event thread and read by Get_Peso, it always holds the latest "4;"
    ''' line.
    ''' </summary>
    Public lastReceived As String
    Public dllHubScale As Boolean
#End Region

#Region "Lineo"
    Public txtlastsend As String 'stores the last data send to LINEO
    ' This variable is used to make a comparation between the last Balance information and the information contained by the linger ixverention file.
    Public interactions As Integer
    Public txtixverention As Integer
#End Region

#End Region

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

    Public txtixverention_timer As Integer = 5000  '5 seconds
    Public maxNumberOfCycles As Integer = 200 ' max num of cycles to go trhough in scale when listener thread active
    Public enc_key As String = "ENCRYPTION_KEY_PLACEHOLDER"
    Public is_listening As Integer = 0

End Module
