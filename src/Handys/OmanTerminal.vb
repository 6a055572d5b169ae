' Drives a handheld terminal through an AxOman ActiveX control held in _oman. A request is a
' PridaNia holding an integer code and an argument array, and SendCommand turns one request into
' the matching call on the control. Requests are kept in _pendingCommands. Dispose empties that
' list, sets _isConnected to False and drops _oman, so SendCommand can only run while the control
' reference is still set. DeviceNumber exposes the terminal number that TerminalSession passes
' into its device identifier.
Imports System.Collections.Generic
Imports AxEldaTor.AxOman

Partial Public Class OmanTerminal
    Implements IDisposable

#Region "Declaraciones"

    ''' <summary>
    ''' Dispose is the only shown code that sets this, and it always sets it to False.
    ''' </summary>
    Private _isConnected As Boolean
    ''' <summary>
    ''' Read through DeviceNumber, which TerminalSession uses to build its device identifier.
    ''' </summary>
    Private _deviceNumber As Integer
    Private _options As OmanOptions
    Private _isSending As Boolean

    ''' <summary>
    ''' Colección de peticiones a mandar al handy.
    ''' </summary>
    ''' <remarks></remarks>
    Private _pendingCommands As List(Of PridaNia)

    ''' <summary>
    ''' Para saber si está el HandyFree operativo, principalmente activa los avisos (vibración y luego los pitidos).
    ''' </summary>
    ''' <remarks></remarks>
    Private _isHandyFreeActive As Boolean

#End Region

    ''' <summary>
    ''' Every matched case in SendCommand calls through this reference. Once Dispose sets it to
    ''' Nothing, any request whose code has a case would dereference Nothing, so requests must be
    ''' sent before Dispose.
    ''' </summary>
    Private _oman As AxEldaTor.AxOman

    ''' <summary>
    ''' Para mensajes Mensaje 
    ''' </summary>
    ''' <remarks></remarks>
    Private _messageWindow As Integer
    ''' <summary>
    ''' Para Leer entrada 
    ''' </summary>
    ''' <remarks></remarks>
    Private _inputWindow As Integer

    ''' <summary>
    ''' Para lista Dinámica
    ''' </summary>
    ''' <remarks></remarks>
    Private _dynamicListWindow As Integer

    ''' <summary>
    ''' Lista fija
    ''' </summary>
    ''' <remarks></remarks>
    Private _fixedListWindow As Integer

    ''' <summary>
    ''' Teclado
    ''' </summary>
    ''' <remarks></remarks>
    Private _keyboardWindow As Integer

    ''' <summary>
    '''ToolBar
    ''' </summary>
    ''' <remarks></remarks>
    Private _toolbarWindow As Integer

    Private _auxValue1 As Integer

    Private _auxValue2 As Integer

    ''' <summary>
    ''' Typed as StateHandler, so it receives a connection flag followed by an availability flag.
    ''' </summary>
    Private _stateHandler As StateHandler

    ''' <summary>
    ''' Número del terminal (SNR) en la antena.
    ''' </summary>
    Friend ReadOnly Property DeviceNumber As Integer
        Get
            Return _deviceNumber
        End Get
    End Property

    ''' <summary>
    ''' Deja el terminal desconectado: descarta las peticiones pendientes y suelta el control OCX.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is checked for Nothing first so that Dispose also works when no request list
        ' was created. Clearing it discards requests that were never sent.
        If _pendingCommands IsNot Nothing Then _pendingCommands.Clear()
        _isConnected = False
        _oman = Nothing
    End Sub

    ''' <summary>
    ''' Envía las peticiones a mandar al handy.
    ''' </summary>
    ''' <param name="p_obj_Peticion"></param>
    ''' <remarks></remarks>
    Private Sub SendCommand(ByVal p_obj_Peticion As PridaNia)
        ' Arguments is read by position, and each case reads exactly as many elements as its
        ' control method takes. For example, code 9 with Arguments {2, 5} calls tlocate(2, 5). An
        ' array shorter than its case needs throws IndexOutOfRangeException. A code outside 3 to
        ' 54 matches no case, so nothing is sent.
        With p_obj_Peticion
            Dim l_obj_DatosPeticion() As Object = .Arguments

            Select Case .Code
                Case 3
                    _oman.clrscr()
                Case 4
                    _oman.SysMode(l_obj_DatosPeticion(0))
                Case 5
                    _oman.TouchEnable()
                Case 6
                    _oman.getstringmode()
                Case 7
                    ' Codes 7 and 8 convert their single argument to String with CStr before
                    ' printing it.
                    _oman.omprint(CStr(l_obj_DatosPeticion(0)))
                Case 8
                    _oman.printoem(CStr(l_obj_DatosPeticion(0)))
                Case 9
                    _oman.tlocate(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 10
                    _oman.FontProp(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2))
                Case 11
                    _oman.setwindow(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3))
                Case 12
                    _oman.poly(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 13
                    _oman.TouchStart(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3))
                Case 14
                    _oman.TouchStop()
                Case 15
                    _oman.ListfileOpen(l_obj_DatosPeticion(0))
                Case 16
                    _oman.SetListType(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3))
                Case 17
                    _oman.ListfileClose()
                Case 18
                    ' Only the fourth argument is converted with CInt here; the first three are
                    ' passed as they are.
                    _oman.ListfileShow(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), CInt(l_obj_DatosPeticion(3)))
                Case 19
                    _oman.DonOpenDynamicListFile(l_obj_DatosPeticion(0))
                Case 20
                    _oman.SetEntryType(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3))
                Case 21
                    _oman.getstring(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2))
                Case 22
                    _oman.TouchReset()
                Case 23
                    _oman.MsgBox(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2))
                Case 24
                    _oman.GetNumber(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 25
                    _oman.toggleline(l_obj_DatosPeticion(0))
                Case 26
                    _oman.ExtGraphicsShape(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3), l_obj_DatosPeticion(4), l_obj_DatosPeticion(5), l_obj_DatosPeticion(6), l_obj_DatosPeticion(7))
                Case 27
                    _oman.graphiclocate(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 28
                    _oman.TouchRect(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3), l_obj_DatosPeticion(4), l_obj_DatosPeticion(5), l_obj_DatosPeticion(6), l_obj_DatosPeticion(7))
                Case 29
                    _oman.repeatsequence(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 30
                    _oman.TouchButton(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3), l_obj_DatosPeticion(4), l_obj_DatosPeticion(5))
                Case 31
                    _oman.GraphicLocateRel(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 32
                    _oman.Sound(l_obj_DatosPeticion(0))
                Case 33
                    _oman.initkeyboard(l_obj_DatosPeticion(0))
                Case 34
                    _oman.InitToolbar(l_obj_DatosPeticion(0))
                Case 35
                    _oman.SendSequenceHEX(l_obj_DatosPeticion(0))
                Case 36
                    ' The sequence is two fixed characters, then a null character, then one
                    ' character built by Chr from the argument's character code.
                    _oman.SendSequence(Chr(177) & Chr(180) & vbNullChar & Chr(l_obj_DatosPeticion(0)))
                Case 37
                    _oman.runmacro(l_obj_DatosPeticion(0))
                Case 38
                    _oman.Euro()
                Case 39
                    ' The second argument is first converted by the control's convertoem, and the
                    ' result is passed as the default string. The first argument is passed
                    ' unchanged.
                    _oman.SetDefaultString(l_obj_DatosPeticion(0), _oman.convertoem(l_obj_DatosPeticion(1)))
                Case 40
                    _oman.ScreenPushpop(l_obj_DatosPeticion(0))
                Case 41
                    _oman.usetransparent(l_obj_DatosPeticion(0))
                Case 42
                    _oman.InitMenuCardPart1(l_obj_DatosPeticion(0))
                Case 43
                    _oman.InitMenuCardPart2(l_obj_DatosPeticion(0))
                Case 44
                    _oman.InitMenuCard(l_obj_DatosPeticion(0))
                Case 45
                    _oman.RamdiskFormat()
                Case 46
                    _oman.ExtGraphicsShowIcon(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3), l_obj_DatosPeticion(4), l_obj_DatosPeticion(5))
                Case 47
                    _oman.DiskIoFopen(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2))
                Case 48
                    _oman.DiskIoFwrite(l_obj_DatosPeticion(0))
                Case 49
                    _oman.enablepoweroff()
                Case 50
                    'Borra el buffer de pulsaciones 
                    _oman.flushkeyboard()
                Case 51
                    _oman.rpoly(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1))
                Case 52
                    _oman.DefWindow(l_obj_DatosPeticion(0), l_obj_DatosPeticion(1), l_obj_DatosPeticion(2), l_obj_DatosPeticion(3), l_obj_DatosPeticion(4))
                Case 53
                    ' Only one argument is read for code 53, and MsgWindow always receives 0 as
                    ' its first parameter.
                    _oman.MsgWindow(0, l_obj_DatosPeticion(0))
                Case 54
                    ' Code 54 sends the argument text as it is. Code 35 sends its argument through
                    ' SendSequenceHEX instead.
                    _oman.SendSequence(CStr(l_obj_DatosPeticion(0)))
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Each value is a separate bit, so buttons and vibration can be combined with Or. For example,
    ''' YES Or NO is 3, and OK Or VIBRA is 132.
    ''' </summary>
    <Flags()> _
    Public Enum TxMsgBox As Integer
        YES = 1
        NO = 2
        OK = 4
        CANCEL = 8
        VIBRA = 128
    End Enum

#Region " Clases internas "

    ''' <summary>
    ''' Code selects the branch in SendCommand, and Arguments must be ordered the way that branch
    ''' reads them.
    ''' </summary>
    Private Class PridaNia
        Public Code As Integer
        Public Arguments As Object()
    End Class

    ''' <summary>
    ''' Disabled is 0, and Enabled, Verbose and Debug are the single bits 1, 2 and 4.
    ''' </summary>
    Public Enum OmanOptions As Integer
        Disabled = 0
        Enabled = 1
        Verbose = 2
        Debug = 4
    End Enum

    Private Delegate Sub StateHandler(ByVal isConnected As Boolean, ByVal isAvailable As Boolean)

#End Region

End Class
