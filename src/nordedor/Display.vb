Imports System.Runtime.InteropServices

' <summary>
' Object Display.
' Gerencia o acesso ao Display. Todas as informações necessárias estão no manual fornecido pela MELRELIA.
' Para qualquer comunicação com o display ter como base a chamada da função disponível no object global_function.
' As referidas funções são acessíveis através de uma instância de objectos globais de nome 'func', já predefinido em Display.
' </summary>
<ComClass("6015D486-F4E8-3AA5-87A6-377D8D989B80", "3418569D-CCDF-3723-BD66-78AE8B61FDCF"), _
ComVisible(True)> _
Public Class Display

#Region " COM GUIDs "
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "99A42D38-8824-4584-85D5-F51B54CEED51"
    Public Const DisplayCid As String = "6015D486-F4E8-3AA5-87A6-377D8D989B80"
    Public Const MelreliaListCid As String = "CB3E04DD-A3F8-3CE2-980D-4EB07A49C964"
    Public Const GFuncCid As String = "85C0EA5B-F6B5-3570-A1C0-B4B62E261264"

#End Region

#Region " Declarations "
    Private func As New GlobalFunctions
    Private listenerStarted As Boolean = False
    Private WithEvents mylistener As Melrelia_Listener
    Private WithEvents mytimer As Timers.Timer
    Private WithEvents mytimer_reader As Timers.Timer
    Private WithEvents hubSerial As IO.Ports.SerialPort
    Private WithEvents myscale As MelreliaADC180
    Private WithEvents clientDisplayTimer As Timers.Timer
    Private clientDisplayDefaultTimer As Integer = 0

    Public Event PassZero()
    Public Event WeightReceived(ByVal resp As String)

#End Region

#Region "DLL's"
    Declare Function ShowWindow Lib "user32.dll" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
#End Region

#Region " Start/Stop "
    ''' <summary>
    ''' Inicializa o .dat, verificando a existença do ficheiro .dat contendo a porta através do qual irão comunicar, imprimir o display de peso e de P
    ''' bem como os restantes interfaces para o exterior.
    ''' </summary>
    ''' <returns>Devolve um valor inteiro indicando se correu tudo bern ou dando o código do erro</returns>
    ''' <remarks></remarks>
    ''' <example>Set_Start()</example>
    <ComVisible(True)> _
    Public Function Set_Start() As Integer
        ' Returns 5 when the listener is already running, so a second call changes nothing.
        ' Otherwise the result is 1 as soon as the listener is created, even if neither com.dat
        ' nor fccd.dat exists.
        Dim res As Integer = 0

        If listenerStarted Then
            res = 5 'listener(thread) already started.
            Return res
        End If

        Try
            ' com.dat holds one line "port;minimum weight[;port config]". The port and minimum
            ' weight must parse, or the whole block is skipped and the scale object is not
            ' started.
            If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory.ToString + "\com.dat") Then
                Dim configFromFile() As String = IO.File.ReadAllLines(AppDomain.CurrentDomain.BaseDirectory.ToString + "\com.dat")(0).Split(";")
                porta_com = CInt(configFromFile(0))
                peso_minimo = CDbl(configFromFile(1))
                myscale = New MelreliaADC180
                Dim porta_com_config As Integer = 0
                ' A missing or non-numeric third field falls back to the single-argument
                ' start_com, so a two-field com.dat still starts the scale.
                Try
                    porta_com_config = CInt(configFromFile(2))
                    myscale.start_com(porta_com, porta_com_config) 'adc200
                Catch ex As Exception
                    myscale.start_com(porta_com) 'adc180
                End Try
                res = 1
            End If
        Catch ex As Exception
            'nao existe ficheiro de configuração
        End Try

        Try
            'clientDisplay
            If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory.ToString + "fccd.dat") Then
                ' The first three fields go to the ClientDisplay constructor. An optional fourth
                ' field sets how many milliseconds writes stay locked after set_texto or
                ' set_valor.
                Dim defaultClientDisplay() As String = IO.File.ReadAllLines(AppDomain.CurrentDomain.BaseDirectory.ToString + "fccd.dat")(0).Split(";")
                display_serialport = New ClientDisplay(CInt(defaultClientDisplay(0)), CInt(defaultClientDisplay(1)), CInt(defaultClientDisplay(2)))
                clientDisplayTimer = New Timers.Timer
                Try
                    clientDisplayDefaultTimer = CInt(defaultClientDisplay(3))
                Catch ex As Exception
                    ' not default
                End Try
                res = 1
            End If
        Catch ex As Exception
            ' no FCCD
        End Try

        ' The listener is created whatever happened with the two files above, and display_state is
        ' set only here.
        Try
            'start listenning fot data from the serial port
            mylistener = New Melrelia_Listener
            mylistener.setGlobalFunc(func)
            display_state = 1 '1 - inited 2- reinited 0- not inited
            listenerStarted = True
            res = 1
        Catch ex As Exception
            MsgBox("DLL : " + ex.ToString)
        End Try

        Return res
    End Function

    ''' <summary>
    ''' Termina a escuta da balança. Devolve 1 se correu bem, 0 caso contrário.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Set_Stop() As Integer
        ' Returns 1 when nothing was started. Returns 0 only when stopping the listener throws,
        ' and in that case listenerStarted stays True.
        Dim ret As Integer = 1

        If Not listenerStarted Then
            Return 1  'nothing to stop already stoped
        End If

        Try
            mylistener.ThStop() 'stopp the listeneing thread
            mylistener = Nothing
            listenerStarted = False
            display_state = 0
        Catch ex As Exception
            ret = 0 ' can't stop listener
        End Try

        ' If either timer was never created, the call throws here and is swallowed, so the return
        ' value reflects only the listener.
        Try
            mytimer.Stop()
            mytimer.Dispose()
            mytimer_reader.Stop()
            mytimer_reader.Dispose()
            GC.Collect()
        Catch ex As Exception
            'timers where not inited
        End Try

        Return ret
    End Function

#End Region

    <ComVisible(True)> _
    Public Function getBalSerial() As String
        ' Replies can carry Chr(20) characters, which are removed before the value reaches the
        ' caller.
        Return func.Send_Message("39;", "9", 120).Replace(Chr(20), "")
    End Function

#Region "PLU"
    ''' <summary>
    ''' Define o PLu do produto que vai ser pesado e mostrado no display
    ''' </summary>
    ''' <param name="nome">Nome do produto que vai ser mostrado no display. Maximo 20 caracteres</param>
    ''' <param name="preco_ref">Preco por unidade de peso do produto (kilo)</param>
    ''' <param name="tara_assoc">Receptaculo onde vai ser colocado o artigo. Se nao houver recepiente colocar 0</param>
    ''' <param name="tipo">Tipo de artigo (unidade ou kilo). By Default(1 - Kilograma)</param>
    ''' <example>Set_PLU("Laranja",1.99)</example>
    <ComVisible(True)> _
    Public Sub Set_PLU(ByVal nome As String, ByVal preco_ref As Double, ByVal tara_assoc As Double, ByVal tipo As Integer, Optional ByVal args As String = "")
        ' With com.dat present, the price and tare go through CStr in the current culture. The
        ' decimal separator therefore follows the machine's regional settings.
        If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory.ToString + "\com.dat") Then
            func.Send_Message("0;" + nome + ";" + CStr(preco_ref) + ";" + CStr(tara_assoc) + ";" + CStr(tipo), "", 120)
        Else
            ' Any nonzero adc200Old counts as true here. The price is then fixed to two decimals
            ' (1.5 becomes "1.50", 1.999 becomes "2.00"). The other form sends the price as
            ' ToString gives it.
            If adc200Old Then
                func.Send_Message("0;" + nome + ";" + (preco_ref.ToString("0.00")) + ";" + CStr(tara_assoc) + ";" + CStr(tipo) + ";" + args, "", 120)
            Else
                func.Send_Message("0;" + nome + ";" + (preco_ref.ToString()) + ";" + CStr(tara_assoc) + ";" + CStr(tipo) + ";" + args, "", 120)
            End If
        End If
        ' Modelos mais antigos não iremos suportar o tipo de preco com 2 casas decimais 
        ' Para outros produtos tem 4
        ' Criação de um mecanismo para distinguir os preços por litro e por kg
        actual_prod_type = tipo
    End Sub

#End Region

#Region "Lineo"
    ''' <summary>
    ''' Drives the Lineo file exchange: each mytimer tick runs lineoBalance and then balancelineo.
    ''' </summary>
    <ComVisible(True)> _
    Public Sub LineoStart()
        Me.mytimer.Start()
    End Sub

    <ComVisible(True)> _
    Public Sub LineoStop()
        Me.mytimer.Stop()
    End Sub

#End Region

#Region "Tara"
    ''' <summary>
    ''' Defenir a tara manualmente. Como o objectivo deste projecto é a ixverenção máquina/balança esta função não devera ser utilizada.
    ''' Quando for passado um receptaculo ao PLU funcionara como tara.
    ''' </summary>
    ''' <param name="tara">Tara manual</param>
    ''' <remarks></remarks>
    <ComVisible(True)> _
    Public Sub Set_Tara_Manual(ByVal tara As Double)
        func.Send_Message("3;" + CStr(tara), "", 120)
    End Sub
#End Region

#Region "Preco e Peso"
    <ComVisible(True)> _
    Public Sub Set_Fix_PLU()
    End Sub
    ''' <summary>
    ''' Non-numeric input and any exception are dropped silently, so the caller gets no signal that
    ''' nothing was sent.
    ''' </summary>
    <ComVisible(True)> _
    Public Sub Set_Preco(ByVal preco As String)
        Try
            If func.isNumber(preco) Then
                func.Send_Message("2;" + preco, "", 120)
            End If
        Catch
        End Try

    End Sub
    <ComVisible(True)> _
    Public Sub Set_Peso_Manual(ByVal peso As Double)
    End Sub
#End Region

#Region "Get"
    ''' <summary>
    ''' Obtem o serial number da balanca
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Bal_Config() As String
        Return func.Send_Message("37;", "8", 120).Replace(Chr(20), "")
    End Function
    ''' <summary>
    ''' Determina que Display esta a ser utilizado. Ao comprar o MELRELIA sabera qual o tipo de Display que esta a ser utilizado. ADC180 ou ADC200
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Display_Version() As String
        Return func.Send_Message("15;", "5", 120).Replace(Chr(20), "")
    End Function


    <ComVisible(True)> _
    Public Function Get_DLL_Version() As String
        Return Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
    End Function

    ''' <summary>
    ''' Fecha o Display.
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Close_Display()
        ShutdownScale()
    End Sub

    ''' <summary>
    ''' Posiciona o display no ecra
    ''' </summary>
    ''' <param name="top">Define a Altitude do display no ecra</param>
    <ComVisible(True)> _
    Public Sub Set_Top(ByVal top As Double)
        func.Send_Message("991;" + CStr(top), "", 120)
    End Sub

    ''' <summary>
    ''' Posiciona o display no ecra
    ''' </summary>
    ''' <param name="left">Define a coordenada no eixo das abcissas do Display no ecra</param>
    ''' <returns>Valor devolvido = left * 2</returns>
    <ComVisible(True)> _
    Public Function Set_Left(ByVal left As Double) As Double
        func.Send_Message("992;" + CStr(left), "", 120)
        ' Callers receive twice the value they passed in, e.g. 150 returns 300.
        Return left * 2
    End Function

    ''' <summary>
    ''' Posiciona o display no ecra
    ''' </summary>
    ''' <param name="width">Define a largura do display</param>
    <ComVisible(True)> _
    Public Sub Set_Width(ByVal width As Double)
        ' A width of zero or less hides the display instead of resizing it.
        If width > 0 Then
            func.Send_Message("993;" + CStr(width), "", 120)
        Else
            Hide()
        End If
    End Sub

    ''' <summary>
    ''' Posiciona o display no ecra
    ''' </summary>
    ''' <param name="height">Define a altura do display</param>
    <ComVisible(True)> _
    Public Sub Set_Height(ByVal height As Double)
        func.Send_Message("994;" + CStr(height), "", 120)
    End Sub

    ''' <summary>
    ''' Posiciona o display no ecra
    ''' </summary>
    <ComVisible(True)> _
    Public Sub Set_FullWidth()
        Show()
    End Sub

    ''' <summary>
    ''' Fecha a comunicacao do Balance_GUI.exe com a Balanca. O programa Balance_GUI.exe ainda permanecera aberto no SystemTray. Associado ao GUI Shudown
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub ShutdownScale()

        ' The listener is stopped before command 996 goes out.
        Set_Stop()
        func.Send_Message("996;0", "", 120)
    End Sub

    ''' <summary>
    ''' Envia o Balance_GUI.exe para o Systemtray. Associado ao GUI SendToSystemTray
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Set_SendToSystemTray()
        func.Send_Message("997;0", "", 120)
    End Sub

    ''' <summary>
    ''' Retorna o registo entrado do produto mais o PLU. O elemento 2 delimitador ";" devolve se ha total a ser pago ou nao
    ''' </summary>
    ''' <returns>Preco;0</returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_All() As Object
        Dim result As String = func.Send_Message("13;0", "4", 120).Replace(Chr(20), "")
        ' A failed exchange returns "-1". For adctype 1 a placeholder record with the normal field
        ' count is returned instead, so callers that split on ";" still find every field.
        If result <> "-1" Then
            Return result
        Else
            If adctype = 1 Then
                Return "-1;;---;0;;0.000;0.000;0;0.000;0.00;0.00;0;;;0001000;0.000;1;0"
            End If
            Return "-1"
        End If
    End Function
    ''' <summary>
    ''' Retorna o peso total do artigo que esta a ser ou ja foi pesado
    ''' </summary>
    ''' <returns>Preco</returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Total() As Object
        Return func.Send_Message("5;0", "2", 120)
    End Function

    ''' <summary>
    ''' Retorna o peso do Artigo que esta a ser pesado
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Peso() As Object
        Dim result As String
        ' This branch answers from the last "4;" line captured by hubSerial_DataReceived and does
        ' not query the scale.
        If dllHubScale Then
            Try
                If actual_prod_type = tipo_produto.kilograma Then
                    Return "1;" + lastReceived.Split(";")(2)
                Else
                    ' The unit flag is the fourth character of the seventh field, e.g. "0001000"
                    ' gives "1".
                    Return lastReceived.Split(";")(6).Substring(3, 1) + ";" + lastReceived.Split(";")(2)
                End If
            Catch ex As Exception
                ' Any parse failure, including no line received yet, reports a zero weight with
                ' flag 1.
                Return "1;0.000"
            End Try
        Else
            ' This path is relative to the process working directory. Set_Start instead looks in
            ' the application base directory.
            If IO.File.Exists("com.dat") Then
                Dim last_was_negative As Boolean = False
                Dim last_time_diff As New TimeSpan

                Dim result_serial As String

                result_serial = func.Send_Message("4;0", "3", 120)

                ' add the opreation here, time between last execution
                last_time_diff = Now.Subtract(last_get_peso)

                ' last_was_negative is True when this call comes within 500 ms of the previous
                ' one.
                If (last_time_diff.TotalMilliseconds > 500) Then
                    last_was_negative = False
                Else
                    last_was_negative = True
                End If
                ' Corrige a última captura do peso
                last_get_peso = Now

                Dim fields As String() = result_serial.Replace(Chr(20), "").Split(";")
                If fields.Length < 2 Then
                    Return "0;-1"
                End If
                ' set the last value to 0 because is negative
                If fields(1).Contains("-") Then
                    fields(1) = "0,000"
                    result_serial = fields(0) + ";" + fields(1)
                End If
                ' With weight_type 1, the first positive reading after can_register is set is
                ' stored in last_weight. After that, a reading is zeroed whenever the gap since
                ' the last call exceeds 500 ms. Polling every 300 ms keeps the weight; a 700 ms
                ' gap returns "flag;0,000".
                If ((weight_type = 1) And (CDbl(peso_serial.Replace("kg", ""))) > 0) Then
                    If can_register Then
                        can_register = False
                        last_weight = CDbl(peso_serial)
                    ElseIf Not last_was_negative Then
                        fields(1) = "0,000"
                        result_serial = fields(0) + ";" + fields(1)
                    End If
                End If

                Return result_serial
            Else
                ' receive from ethernet
                result = func.Send_Message("4;0", "3", 120)
                ' For kilogram products the flag field is forced to "1". A failed exchange returns
                ' "0;-1".
                If (result <> "-1") Then
                    If actual_prod_type = tipo_produto.kilograma Then
                        Dim fields As String() = result.Replace(Chr(20), "").Split(";")
                        If fields.Length < 2 Then
                            Return "0;-1"
                        End If
                        fields(0) = "1"
                        result = fields(0) + ";" + fields(1)
                    End If
                    ' normal algotimn
                    Return result.Replace(Chr(20), "")
                Else
                    Return "0;-1"
                End If
            End If
        End If
    End Function


    ''' <summary>
    ''' Retorna o peso do recipiente colocado na plataforma
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Peso_P() As Object
        Dim result As String
        result = func.Send_Message("45;", "45", 120)
        If (result <> "-1") Then
            If actual_prod_type = tipo_produto.kilograma Then
                Dim fields As String() = result.Replace(Chr(20), "").Split(";")
                fields(0) = "1"
                result = fields(0) + ";" + fields(1)
            End If
            ' normal algotimn
            Return result.Replace(Chr(20), "")
        Else
            Return "0;-1"
        End If
    End Function

    <ComVisible(True)> _
    Public Function Set_Platform(ByVal platform As Integer) As Object
        Return func.Send_Message("46;" + CStr(platform), "46", 120)
    End Function
    ''' <summary>
    ''' Como o objectivo deste interface é a ixverenção entre uma maquina e uma balança esta função não devera ser utilizada.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <example></example>
    ''' 
    <ComVisible(True)> _
    Public Function Get_Peso_Full() As Object
        Dim result As String = func.Send_Message("4;0", "3", 120)
        If result <> "-1" Then
            ' The result is the weight reply followed by Get_Tare's "flag;tareFlag" pair.
            Return result + ";" & Get_Tare()
        End If
        Return result
    End Function

    ''' <summary>
    ''' Como o objectivo deste interface é a ixverenção entre uma maquina e uma balança esta função não devera ser utilizada. 
    ''' Como esta é uma balança por transmissão em vez de um estrutura mecânica, não ha em teoria como se ter um "T" sem que tenha 
    ''' actuado um sensor. Como previsão de futuras ampliações é disponibilizada esta função que neste momento não tem utilidade. 
    ''' Como está em desenvolvimento, não use.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Function Get_Tare() As Object
        ' For adctype 1 the scale is asked directly. If that exchange fails, the result is ";1".
        If adctype = 1 Then
            Dim result As String = func.Send_Message("38;0", "7", 120)
            If result <> "-1" Then
                Return result.Replace(Chr(20), "")
            Else
                Return ";1"
            End If
        End If

        ' adc200
        Dim concatReplyGet As String = Get_All()
        Dim tareFlag As String = ""
        Dim tarafield As Integer = 0
        Dim fields() As String
        Dim reply As String = ""
        func.printDebug("geral", "REPLY : " + concatReplyGet)
        If concatReplyGet = "-1" Then
            tareFlag = concatReplyGet
        Else
            Try
                fields = concatReplyGet.Split(CChar(";"))
                ' The mode flags are the third-from-last field and the tare flag is the
                ' second-from-last.
                Dim modeflags As String = fields(fields.Length - 3)
                tareFlag = fields(fields.Length - 2)
                ' The third-from-last character of the mode flags marks T and the second-from-last
                ' marks PT. PT wins over T: "0001100" gives "T" and "0001010" gives "PT".
                tarafield = CInt(modeflags.Substring(modeflags.Length - 3, 1))
                If CInt(modeflags.Substring(modeflags.Length - 2, 1)) = 1 Then
                    reply = "PT"
                Else
                    If tarafield = 1 Then
                        reply = "T"
                    Else
                        reply = ""
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        func.printDebug("Geral", "REPLY : " + reply + ";" + tareFlag)

        Return reply + ";" + tareFlag
    End Function

    <ComVisible(True)> _
    Public Function Get_PPI() As Object
        Dim result As String

        result = func.Send_Message("43;0", "12", 120).Replace(Chr(20), "")
        If result <> "-1" Then
            Return result
        Else
            ' The six-field placeholder keeps balancelineo's reads of fields 3 and 5 working. It
            ' then writes "0.000" for the weight and "0.00" for the total.
            If adctype = 1 Then
                Return "0;0;---;0.000;0.00;0.00"
            End If
            Return "-1"
        End If
    End Function
#End Region

#Region "Zero, Gaveta"
    ''' <summary>
    ''' Zera a balança
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Get_Zero()
        ' Sends the same command as Key_ZERO.
        func.Send_Message("9;0", "", 120)
    End Sub

    ''' <summary>
    ''' Abre a gaveta
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Abre_Gaveta()

        func.Send_Message("8;0", "", 120)
    End Sub
#End Region

#Region "Cliente Ticket"
    ''' <summary>
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Show_Client_Ticket(ByVal ticket As String)
        func.Send_Message("10;" + ticket, "", 120)
    End Sub

    ''' <summary>
    ''' Codigo não testado. Enviar para o endereco do cliente a informacao da compra efectuada no cliente ticket.
    ''' </summary>
    ''' <param name="dest"></param>
    ''' <param name="fonte"></param>
    ''' <param name="file"></param>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Send_Email_Client(ByVal dest As String, ByVal fonte As String, ByVal file As String)
        ' The three values are joined with "|" so they travel as a single ";" field. Command 13 is
        ' also the prefix Get_All uses with "0".
        func.Send_Message("13;" + dest + "|" + fonte + "|" + file, "", 120)
    End Sub
    ''' <summary>
    ''' Para colocar um pico no cliente ticket numa nao pesavel
    ''' </summary>
    ''' <remarks></remarks>
    <ComVisible(True)> _
    Public Sub Print_Plu()
        func.Send_Message("1;1", "", 120)
    End Sub
#End Region

#Region "Quantity, Client. Falta: Anterior, Proximo"

    ''' <summary>
    ''' Usada somente no produto unidade para mostrar no cliente ticket a quantidade de produtos
    ''' </summary>
    ''' <param name="qtd">Qantidade</param>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Set_quantity(ByVal qtd As String)
        If func.isNumber(qtd) Then
            func.Send_Message("11;" + qtd, "", 120)
        End If
    End Sub

    ''' <summary>
    ''' Usada somente no produto unidade para mostrar no cliente ticket o nome do produto
    ''' </summary>
    ''' <param name="nome"></param>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Set_Client(ByVal nome As String)
        func.Send_Message("12;" + nome, "", 120)
    End Sub

    ''' <summary>
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Hide_Client_Ticket()
        ' Command 31 is also used by ReopentDoc, which adds a type and text after it.
        func.Send_Message("31;", "", 120)
    End Sub

    ''' <summary>
    ''' Alternar entre o último PLU visto no Display do cliente com o PLU em uso no display do Operador
    ''' </summary>
    ''' <param name="nome"> Nome a atribuir ao PLU</param>
    ''' <param name="fich"> Referencia do ficheiro a associar ao PLU. Este campo vai ser utilizado pela Empresa Utilizadora do picture file no interface com o operador (que pretende reivindicar o PLU no futuro) do display</param>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Show_Plu(ByVal nome As String, ByVal fich As String)
        ' Name and file are joined with "|" so they stay in one ";" field after the "?" marker.
        func.Send_Message("10;?" + nome + "|" + fich, "", 120)
    End Sub
#End Region

#Region "Teclas"

    ''' <summary>
    ''' Não é uma tecla. Envia o comando RESET para a impressora com o objectivo de evitar o congelamento da mesma.
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_Reset()
        func.Send_Message("20;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla ZERO
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_ZERO()
        func.Send_Message("9;0", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla PT
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_PT()
        func.Send_Message("21;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla ENTER
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example> 
    <ComVisible(True)> _
    Public Sub Key_ENTER()
        func.Send_Message("22;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla CANCEL
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_CANCEL()
        func.Send_Message("23;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla T
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_T()

        func.Send_Message("24;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla *
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_AST()
        func.Send_Message("25;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla UP
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_UP()
        func.Send_Message("26;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla DOWN
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_DOWN()
        func.Send_Message("27;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla SETUP
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_S()
        func.Send_Message("28;", "", 120)
    End Sub

    ''' <summary>
    ''' Tecla FUNCOES
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_F()
        func.Send_Message("29;", "", 120)
    End Sub

    ''' <summary>
    ''' Como o objectivo deste interface é a ixverenção entre uma maquina e uma balança esta função não devera ser utilizada.
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Key_FIXT()
        func.Send_Message("30;", "", 120)
    End Sub
#End Region

#Region "Teclas incluindo Registo"

    ''' <summary>
    ''' Envia o Go para o PLU actual. Regista na máquina o artigo actual.
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Register()
        ' Sends an empty name with zero price and tare as a unit product. This also leaves
        ' actual_prod_type at unidade.
        Set_PLU("", 0, 0, 1) '1 -Unity 0 - Kg
    End Sub

    ''' <summary>
    ''' Envia para o DisplayOperator, (Limite=28 caracteres "Msg")+(1 caracter ";")+(1 caracter "Numero de peças")+(1 caracter ";")+(10 caracteres "Total")+(10 caracteres "espaços") 
    ''' </summary>
    ''' <param name="msg">Mensagem apresentada no LCD Operator</param>
    ''' <param name="numqtd">Número de peças apresentado no LCD Operator</param>
    ''' <param name="total">Total apresentado no LCD Operator</param>
    ''' <remarks></remarks>
    ''' <example>Set_Total("MSG1", 28, 99.999)</example>
    <ComVisible(True)> _
    Public Sub Set_Total(ByVal msg As String, ByVal numqtd As Integer, ByVal total As Double)
        func.Send_Message("34;" + msg + ";" + CStr(numqtd) + ";" + CStr(total), "", 120)
    End Sub

    ''' <summary>
    ''' Envia para o DisplayOperator, (Limite=28 caracteres "Msg")+" "Numero de peças")+(1 caracter ";")+(10 caracteres "Total")+(10 caracteres "espaços") 
    ''' </summary>
    ''' <param name="msg">Mensagem apresentada no LCD Operator</param>
    ''' <param name="numqtd">Número de peças apresentado no LCD Operator</param>
    ''' <param name="total">Total apresentado no LCD Operator</param>
    ''' <remarks></remarks>
    ''' <example>Set_Message("MSG1", 28, 99.999)</example>
    <ComVisible(True)> _
    Public Sub Set_Message(ByVal msg As String, ByVal numqtd As Integer, ByVal total As Double)
        ' Sends exactly the same command 34 message as Set_Total.
        func.Send_Message("34;" + msg + ";" + CStr(numqtd) + ";" + CStr(total), "", 120)
    End Sub


    Public Sub Set_Message2(ByVal msg As String, ByVal weight_field As String, ByVal weight_label As String, ByVal price_ref_field As String, ByVal price_ref_label As String, ByVal total_field As String, ByVal total_label As String)
        func.Send_Message("35;" + msg + ";" + weight_field + ";" + weight_label + ";" + price_ref_field + ";" + price_ref_label + ";" + total_field + ";" + total_label, "", 120)
    End Sub
#End Region
#Region "Beep, Show,"

    ''' <summary>
    ''' Bipa o Display
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example></example>
    <ComVisible(True)> _
    Public Sub Beep()
        func.Send_Message("44;", "", 120)
    End Sub

    ''' <summary>
    ''' Esconde o Display
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example>Hide()</example>
    <ComVisible(True)> _
    Public Sub Hide()
        func.Send_Message("998;", "", 120)
    End Sub

    ''' <summary>
    ''' Recupera o Display canto estava escondido. Só faz efeito quando é efectuado um hide antes.
    ''' </summary>
    ''' <remarks></remarks>
    ''' <example>Show()</example>
    <ComVisible(True)> _
    Public Sub Show()
        func.Send_Message("999;", "", 120)
    End Sub

#End Region

#Region "Construtor"

    Public Sub New()
        ' adc200.dat holds "cycles[;old flag]". Cycle counts of 60 or less become 60: "40;1" gives
        ' 60 with adc200Old 1, and "90" gives 90 with adc200Old 0.
        If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory.ToString + "\adc200.dat") Then
            adctype = 1
            Dim lectordat As IO.StreamReader = New IO.StreamReader(AppDomain.CurrentDomain.BaseDirectory.ToString + "\adc200.dat")
            Dim logconfig As String = lectordat.ReadToEnd

            lectordat.Close()
            lectordat.Dispose()
            ' An empty or missing file, or an unparsable first field, also gives 60 cycles. In
            ' that case adc200Old keeps whatever value the module already holds.
            If logconfig.Trim <> "" Then
                Try
                    numbercycles = CInt(logconfig.Split(";")(0))
                    If numbercycles > 60 Then
                        minNumberOfCycles = numbercycles
                    Else
                        numbercycles = 60
                        minNumberOfCycles = numbercycles
                    End If
                    Try
                        adc200Old = CInt(logconfig.Split(";")(1))
                    Catch ex As Exception
                        adc200Old = 0
                    End Try
                Catch ex As Exception
                    numbercycles = 60
                    minNumberOfCycles = numbercycles
                End Try
            Else
                numbercycles = 60
                minNumberOfCycles = numbercycles
            End If
        Else
            ' adctype ends up as 1 whether or not the file exists. These settings are module-wide,
            ' so constructing another Display overwrites them for every instance.
            adctype = 1 'adc200
            numbercycles = 60
            minNumberOfCycles = numbercycles
        End If
    End Sub

#End Region

    Private Sub mytimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles mytimer.Elapsed
        ' The incoming Lineo file is applied before the outgoing one is built, so a new article is
        ' read back on the same tick.
        lineoBalance()
        balancelineo()
    End Sub

    Private Sub mytimer_reader_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles mytimer_reader.Elapsed

    End Sub

    Private Sub lineoBalance()

        If txtixverention = 1 Then
            Dim received As String = ""
            Dim plu() As String

            ' The input line is "code;name;price", and the article is always loaded as a unit
            ' product with no tare.
            If IO.File.Exists("C:\Lineo\lineobalance.txt") Then
                Try
                    Dim reader As New IO.StreamReader("C:\Lineo\lineobalance.txt")
                    received = reader.ReadLine()
                    reader.Close()
                    reader.Dispose()
                    GC.Collect()
                    plu = received.Split(CChar(";"))
                    codigo_artigo = CInt(plu(0))
                    Set_PLU(plu(1), CDbl(plu(2)), 0, 1) '1 -Unity 0 - Kg
                    ' The file is deleted only after a successful load, so a bad line stays in
                    ' place and is retried on every tick.
                    IO.File.Delete("C:\Lineo\lineobalance.txt")
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            End If

        End If

    End Sub

    Private Sub Write2FileBalanceLineo(ByVal str As String)
        Try
            ' Each write replaces the whole file with one line.
            Dim wwr As New IO.StreamWriter("C:\Lineo\balancelineo.txt", False)
            wwr.WriteLine(str)
            wwr.Flush()
            wwr.Close()
            wwr.Dispose()
            GC.Collect()
            ' txtlastsend is updated only after a successful write, so a failed write is attempted
            ' again on the next change check.
            txtlastsend = str
        Catch ex As Exception

        End Try

    End Sub

    Private Sub balancelineo()

        Dim dataInput As String = ""
        Dim dataResp As String = ""

        If txtixverention = 1 Then
            Try
                ' Builds "code;weight;total" with "." as the decimal separator. Code 123 with PPI
                ' fields "0,250" and "1,25" gives "123;0.250;1.25".
                dataInput = dataInput + CStr(codigo_artigo) + ";"
                dataResp = Get_PPI()
                dataInput = dataInput + dataResp.Split(";")(3).Replace(",", ".") + ";" + dataResp.Split(";")(5).Replace(",", ".")
            Catch ex As Exception
                Exit Sub
            End Try
            ' Each tick whose output matches the last write counts interactions down. On reaching
            ' zero, the article is cleared to "---" with code 0 and the counter is reloaded with
            ' 10.
            If dataInput = txtlastsend Then
                interactions = interactions - 1
                If interactions = 0 Then
                    codigo_artigo = 0
                    Set_PLU("---", 0, 0, 1) '1 -Unity 0 - Kg
                    interactions = 10
                End If
            Else
                Write2FileBalanceLineo(dataInput)
            End If
        End If

    End Sub
    Private Sub hubSerial_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles hubSerial.DataReceived
        ' ReadLine blocks until a newline arrives. Only weight lines starting with "4;" are kept,
        ' for Get_Peso's hub branch.
        Dim incoming As String = hubSerial.ReadLine
        If incoming.StartsWith("4;") Then
            lastReceived = incoming
        End If

    End Sub

    ''' <summary>
    ''' These relay listener events to COM clients and run on the thread that raised them, not the
    ''' caller's thread.
    ''' </summary>
    Private Sub mylistener_scale_zero() Handles mylistener.scale_zero
        RaiseEvent PassZero()
    End Sub

    Private Sub mylistener_scale_weight_received(ByVal resp As String) Handles mylistener.scale_weight_received
        RaiseEvent WeightReceived(resp)

    End Sub

    Public Function Set_Printer(ByVal printerName As String, ByVal comConfig As String, ByVal printNumber As Integer, Optional ByVal burnIntensity As Integer = 10, Optional ByVal contrast As Integer = 80, Optional ByVal pwidth As Integer = 60) As Integer
        ' Any ";" in comConfig is turned into "|" so the port settings stay one field of the
        ' message.
        Return func.toInteger(func.Send_Message("1;1;" + printerName + ";" + comConfig.Replace(";", "|") + ";" + CStr(printNumber) + ";" + CStr(burnIntensity) + ";" + CStr(contrast) + ";" + CStr(pwidth), "1", 120))
    End Function

    <ComVisible(True)> _
    Public Function Set_Doc(ByVal pathDoc As String, Optional ByVal tipo As Integer = 0) As Integer
        ' Each NUL character is replaced by the three characters 2, 255 and 3 before sending.
        pathDoc = pathDoc.Replace(CStr(Convert.ToChar(0)), CStr(Convert.ToChar(2)) + CStr(Convert.ToChar(255)) + CStr(Convert.ToChar(3)))
        ' tipo follows the path with no separator, e.g. path "C:\t.txt" and tipo 0 are sent as
        ' "1;2;C:\t.txt0".
        Return func.toInteger(func.Send_Message("1;2;" + pathDoc + tipo.ToString, "1", 120))
    End Function

    <ComVisible(True)> _
    Public Function Clear_PrintedDoc() As Integer
        Return func.toInteger(func.Send_Message("1;3", "1", 120))
    End Function
    <ComVisible(True)> _
    Public Function Clear_PendingDoc() As Integer
        Return func.toInteger(func.Send_Message("1;4", "1", 120))
    End Function
    <ComVisible(True)> _
    Public Function Clear_VendorPendingDoc(ByVal v As Integer) As Integer
        Return func.toInteger(func.Send_Message("1;5;" + CStr(v), "1", 120))
    End Function
    <ComVisible(True)> _
    Public Function VRegister(ByVal v As Integer, Optional ByVal idrecord As String = "", Optional ByVal tipo As Integer = 0, Optional ByVal idDoc As String = "", Optional ByVal printer As Integer = 0, Optional ByVal vendorName As String = "") As String
        Return func.Send_Message("16;" + CStr(v) + ";" + idrecord + ";" + CStr(tipo) + ";" + idDoc + ";" + CStr(printer) + ";" + vendorName, "16", 120)
    End Function
    <ComVisible(True)> _
    Public Function VUnRegister(ByVal v As Integer, Optional ByVal idrecord As String = "", Optional ByVal qtdrecord As Double = 0, Optional ByVal totalrecord As Double = 0) As Integer
        Return func.toInteger(func.Send_Message("17;" + CStr(v) + ";" + idrecord + ";" + CStr(qtdrecord) + ";" + CStr(totalrecord), "17", 120))
    End Function

    <ComVisible(True)> _
    Public Function VTotal(ByVal v As Integer, ByVal idDoc As String, ByVal idprinter As Integer, Optional ByVal nomeVendedor As String = "", Optional ByVal datac As String = "", Optional ByVal horac As String = "") As String
        ' An empty vendor name becomes "V" plus the number, e.g. 3 gives "V3".
        If nomeVendedor = "" Then
            nomeVendedor = "V" + v.ToString
        End If
        Return func.Send_Message("18;" + CStr(v) + ";" + idDoc + ";" + CStr(idprinter) + ";" + nomeVendedor + ";" + datac + ";" + horac, "18", 120)
    End Function

    <ComVisible(True)> _
    Public Function PrintExtDoc(ByVal txt As String, ByVal idprinter As Integer) As String
        ' Passes 400 where every other command here passes 120.
        Return func.Send_Message("14;" + txt + ";" + CStr(idprinter), "14", 400)
    End Function

    <ComVisible(True)> _
    Public Function PrintDocCopy(ByVal tipo As Integer, ByVal txt As String, ByVal idprinter As Integer) As Integer
        Return func.toInteger(func.Send_Message("19;" + CStr(tipo) + ";" + txt + ";" + CStr(idprinter), "19", 120))
    End Function

    <ComVisible(True)> _
    Public Function GetVendorsPending() As String
        Return func.Send_Message("40;", "40", 120)
    End Function

    <ComVisible(True)> _
    Public Function GetVendorPendingLines(ByVal vendedor As Integer) As String
        Return func.Send_Message("41;" + CStr(vendedor), "41", 120)
    End Function

    <ComVisible(True)> _
    Public Function ReopenDoc(ByVal tipo As Integer, ByVal txt As String) As Integer
        ' Both spellings are public COM entry points and send the same command.
        Return ReopentDoc(tipo, txt)
    End Function

    <ComVisible(True)> _
    Public Function ReopentDoc(ByVal tipo As Integer, ByVal txt As String) As Integer
        Return func.toInteger(func.Send_Message("31;" + CStr(tipo) + ";" + txt, "31", 120))
    End Function

    <ComVisible(True)> _
    Public Function CertifiedPrintStatus() As Integer
        Return func.toInteger(func.Send_Message("32;", "32", 120))
    End Function

    <ComVisible(True)> _
    Public Function HasTicketUpdate() As Integer
        Return func.toInteger(func.Send_Message("33;", "33", 120))
    End Function

    <ComVisible(True)> _
    Public Sub set_provedor(ByVal provedor As String)
        If display_serialport IsNot Nothing Then
            display_serialport.print_provedor(provedor)
        End If
    End Sub
    <ComVisible(True)> _
    Public Sub set_especie(ByVal especie As String)
        If display_serialport IsNot Nothing AndAlso display_serialport.writeenabled Then
            display_serialport.print_especie(especie)
        End If
    End Sub
    <ComVisible(True)> _
    Public Sub set_texto(ByVal texto As String)
        If display_serialport IsNot Nothing AndAlso display_serialport.writeenabled Then
            ' Starting the timer before the write means writes are locked for
            ' clientDisplayDefaultTimer ms and then re-enabled. With no default timer, writes
            ' are not locked.
            If clientDisplayDefaultTimer > 0 Then
                clientDisplayTimer.Interval = clientDisplayDefaultTimer
                clientDisplayTimer.Start()
            End If
            display_serialport.print_texto_livre(texto)
            If clientDisplayDefaultTimer > 0 Then display_serialport.writeenabled = False
        End If
    End Sub
    <ComVisible(True)> _
    Public Sub set_valor(ByVal valor As String)
        If display_serialport IsNot Nothing Then
            If display_serialport.writeenabled Then
                If clientDisplayDefaultTimer > 0 Then
                    clientDisplayTimer.Interval = clientDisplayDefaultTimer
                    clientDisplayTimer.Start()
                End If
                display_serialport.print_peso(valor)
                If clientDisplayDefaultTimer > 0 Then display_serialport.writeenabled = False
            End If
        ElseIf valor.Contains("=") Then
            func.toInteger(func.Send_Message("99;" + valor, "", 120))
        End If
    End Sub

    <ComVisible(True)> _
    Public Sub set_cliente_fields(ByVal provedor As String, ByVal especie As String, ByVal texto As String, Optional ByVal reemplaza As Integer = 0)
        If display_serialport IsNot Nothing AndAlso display_serialport.writeenabled Then
            display_serialport.print_provedor(provedor)
            display_serialport.print_especie(especie)
            ' This does not clear writeenabled. The free text is replaced only when reemplaza is
            ' 1.
            If reemplaza = 1 Then
                display_serialport.print_texto_livre(texto)
            End If
        End If
    End Sub

    <ComVisible(True)> _
    Public Sub set_all_cliente_fields(ByVal provedor As String, ByVal especie As String, ByVal texto As String, ByVal peso As String, Optional ByVal tempo As Double = 0)
        If display_serialport IsNot Nothing AndAlso display_serialport.writeenabled Then
            display_serialport.print_provedor(provedor)
            display_serialport.print_especie(especie)
            display_serialport.print_texto_livre(texto)
            ' tempo is in milliseconds. A zero tempo writes the fields without locking further
            ' writes.
            If tempo > 0 Then
                clientDisplayTimer.Interval = tempo
                display_serialport.writeenabled = False
                clientDisplayTimer.Start()
            End If
        End If
    End Sub

    Private Sub clientDisplayTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles clientDisplayTimer.Elapsed
        If display_serialport IsNot Nothing Then
            ' Stopping here makes each lock a single interval, not a repeating one.
            clientDisplayTimer.Stop()
            display_serialport.writeenabled = True
        End If
    End Sub


    'public enum used to set the unit to use on the ADC200 display for price and total price
    Public Enum tipo_produto
        ''' <summary>
        ''' These values are what Set_PLU sends as tipo and what Get_Peso compares against.
        ''' </summary>
        kilograma = 0
        unidade = 1
    End Enum
End Class
