' Shows a live webcam preview inside a PictureBox by hosting a Video for Windows capture window
' from avicap32 as its child, and grabs still frames through the clipboard. The constructor lists
' up to ten capture drivers and picks the first one present. VerVideoStart then creates and
' connects the capture window, measures a frame so it fits centred in the box, and starts the
' preview. mCapHwnd is the window handle (0 when none exists) and mOrigenDeVideo the chosen driver
' (-1 when none), so VerVideoStart must run before CapturarImagen returns anything, and
' VerVideoStop or Dispose releases the window.
Imports System.Runtime.InteropServices

Public Class HAL_Webcam
    Inherits PictureBox

    ' Vars de la PictureBox
    Private mTiempoCapturaEnMs As Integer = 20
    Private mCapHwnd As Integer
    Private mOrigenDeVideo As Integer
    ''' <summary>
    ''' Slot i holds the description of driver index i, the same index passed to
    ''' WM_CAP_DRIVER_CONNECT.
    ''' </summary>
    Private mListaDriversCaptura(9) As String
    Private mTamanyoReal As New Size(0, 0)
    Private mTamanyoAjustado As Size
    Public Declare Function capGetDriverDescriptionA Lib "avicap32.dll" (ByVal wDriverIndex As Short, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszName As String, ByVal cbName As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszVer As String, ByVal cbVer As Integer) As Boolean
    Public Declare Function capCreateCaptureWindowA Lib "avicap32.dll" (<MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszWindowName As String, ByVal dwStyle As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hWnd As Integer, ByVal nID As Integer) As Integer
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal Msg As Integer, ByVal wParam As Integer, <MarshalAs(UnmanagedType.AsAny)> ByVal lParam As Object) As Integer
    Public Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Public Declare Function DestroyWindow Lib "user32" (ByVal hndw As Integer) As Boolean

    ''' <summary>
    ''' Capture messages are offsets from WM_USER (&amp;H400), as the avicap32 message set defines
    ''' them.
    ''' </summary>
    Private Const WM_CAP_START As Integer = &H400S
    Private Const WS_CHILD As Integer = &H40000000
    Private Const WS_VISIBLE As Integer = &H10000000
    Private Const WM_CAP_GET_FRAME As Integer = WM_CAP_START + 60
    Private Const WM_CAP_COPY As Integer = WM_CAP_START + 30
    Private Const WM_CAP_DRIVER_CONNECT As Integer = WM_CAP_START + 10
    Private Const WM_CAP_DRIVER_DISCONNECT As Integer = WM_CAP_START + 11
    Private Const WM_CAP_EDIT_COPY As Integer = WM_CAP_START + 30
    Private Const WM_CAP_SEQUENCE As Integer = WM_CAP_START + 62
    Private Const WM_CAP_FILE_SAVEAS As Integer = WM_CAP_START + 23
    Private Const WM_CAP_SET_SCALE As Integer = WM_CAP_START + 53
    Private Const WM_CAP_SET_PREVIEWRATE As Integer = WM_CAP_START + 52
    Private Const WM_CAP_SET_PREVIEW As Integer = WM_CAP_START + 50
    Private Const SWP_NOMOVE As Integer = 2
    Private Const SWP_NOSIZE As Integer = 1
    Private Const SWP_NOZORDER As Integer = 4
    Private Const HWND_BOTTOM As Integer = 1

    Public Sub New()
        mListarCapturadoresVideo()
    End Sub

    Public Sub VerVideoStart()
        Dim sDevice As String

        ' With no driver found nothing is created; any previous window is dropped first so only
        ' one capture window exists.
        If mOrigenDeVideo = -1 Then Exit Sub
        VerVideoStop()

        sDevice = "Capturador" & mOrigenDeVideo
        ' Created with zero size as a child of this box; its real size and position are set by
        ' SetWindowPos once the frame size is known.
        mCapHwnd = capCreateCaptureWindowA(sDevice, WS_VISIBLE Or WS_CHILD, 0, 0, 0, 0, Me.Handle.ToInt32, 0)
        ' A nonzero result means the driver connected, converted to True by VB.
        If SendMessage(mCapHwnd, WM_CAP_DRIVER_CONNECT, mOrigenDeVideo, 0) Then
            mCalcularTamanyosImagen()
            ' Scaling on makes the preview stretch to the window size; the preview rate is the
            ' interval in milliseconds, 20 by default.
            SendMessage(mCapHwnd, WM_CAP_SET_SCALE, True, 0)
            SendMessage(mCapHwnd, WM_CAP_SET_PREVIEWRATE, mTiempoCapturaEnMs, 0)
            SendMessage(mCapHwnd, WM_CAP_SET_PREVIEW, True, 0)
            ' Centres the fitted preview: a 320x240 box with a 320x180 fit gives offsets 0 and 30.
            Dim PosSobranX As Integer = (Me.Width - mTamanyoAjustado.Width) \ 2
            Dim PosSobranY As Integer = (Me.Height - mTamanyoAjustado.Height) \ 2
            ' SWP_NOZORDER makes the HWND_BOTTOM argument have no effect; only position and size
            ' change.
            SetWindowPos(mCapHwnd, HWND_BOTTOM, PosSobranX, PosSobranY, mTamanyoAjustado.Width, mTamanyoAjustado.Height, SWP_NOZORDER)
        Else
            ' On a failed connect the window is destroyed and the handle reset, so CapturarImagen
            ' returns Nothing.
            DestroyWindow(mCapHwnd)
            mCapHwnd = 0
        End If
    End Sub

    Public Sub VerVideoStop()
        If mCapHwnd <> 0 Then
            SendMessage(mCapHwnd, WM_CAP_DRIVER_DISCONNECT, mOrigenDeVideo, 0)
            DestroyWindow(mCapHwnd)
            mCapHwnd = 0
        End If
    End Sub


    Public Function CapturarImagen() As Image
        If mCapHwnd = 0 Then Return Nothing

        'Capturar
        Dim imagenCapturada As Image = mCapturarImagen()
        ' The preview is rebuilt after the grab, which copies another frame to the clipboard; the
        ' image returned is the one read before that.
        VerVideoStop()
        VerVideoStart()

        Return imagenCapturada

    End Function

    ''' <summary>
    ''' Returns the internal array itself, not a copy.
    ''' </summary>
    Public ReadOnly Property ListaDriversCaptura As String()
        Get
            Return mListaDriversCaptura
        End Get
    End Property


    Public Property OrigenDeVideo As Integer
        Set(Value As Integer)
            ' Out-of-range indexes and empty slots (Nothing also compares equal to "" in VB) are
            ' ignored, keeping the previous driver; a new value takes effect at the next
            ' VerVideoStart.
            If Value < 0 OrElse Value > 9 Then Exit Property
            If mListaDriversCaptura(Value) = "" Then Exit Property
            mOrigenDeVideo = Value
        End Set
        Get
            Return mOrigenDeVideo
        End Get
    End Property

    Public ReadOnly Property HayOrigenDeVideo As Boolean
        Get
            If mOrigenDeVideo = -1 Then Return False Else Return True
        End Get
    End Property

    Public Property TiempoCapturaEnMs As Integer
        Set(Value As Integer)
            ' Only read by VerVideoStart, so changing it does not affect a preview already
            ' running.
            mTiempoCapturaEnMs = Value
        End Set
        Get
            Return mTiempoCapturaEnMs
        End Get
    End Property


    ''' <summary>
    ''' Stays 0x0 until a frame has been read successfully while starting the preview.
    ''' </summary>
    Public ReadOnly Property TamanyoReal As Size
        Get
            Return mTamanyoReal
        End Get
    End Property

    Private Sub mListarCapturadoresVideo()
        Dim dvName As String
        Dim dvVer As String
        Dim Cont As Short

        ' Recoger la lista de capturadores instalados
        mOrigenDeVideo = -1

        For Cont = 0 To 9
            Try
                ' Space-filled buffers of 80 characters give the unmanaged call room to write the
                ' name and version; Trim drops the leftover padding.
                dvName = New String(" "c, 80)
                dvVer = New String(" "c, 80)
                If capGetDriverDescriptionA(Cont, dvName, 80, dvVer, 80) Then
                    mListaDriversCaptura(Cont) = dvName.Trim
                    ' The first index that answers becomes the default source.
                    If mOrigenDeVideo = -1 Then mOrigenDeVideo = Cont
                Else
                    mListaDriversCaptura(Cont) = ""
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub

    Private Function mCapturarImagen() As Image
        If mCapHwnd = 0 Then Return Nothing

        'Capturar
        SendMessage(mCapHwnd, WM_CAP_EDIT_COPY, 0, 0)
        ' Lets pending window messages run before the clipboard is read.
        Application.DoEvents()

        'Recoger imagen del portapapeles
        Try
            ' A clipboard without a bitmap, or any error reading it, yields Nothing.
            Return CType(Clipboard.GetDataObject().GetData(DataFormats.Bitmap), Image)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub mCalcularTamanyosImagen()
        ' If no frame can be read, the preview fills the whole box.
        mTamanyoAjustado = New Size(Me.Width, Me.Height)
        'Tamaños real y de representación
        Dim imagenCapturada As Image = mCapturarImagen()
        If imagenCapturada Is Nothing Then Return
        mTamanyoReal = New Size(imagenCapturada.Width, imagenCapturada.Height)

        Dim ratiox As Double = CDbl(Me.Width) / CDbl(Me.Height)
        Dim ratioy As Double = CDbl(imagenCapturada.Width) / imagenCapturada.Height
        Dim escala As Double

        ' Fits the frame inside the box keeping its aspect ratio, enlarging as well as shrinking:
        ' a 640x360 frame in a 320x240 box gives ratiox 1.33 <= ratioy 1.78, so escala = 320/640 =
        ' 0.5 and the fit is 320x180.
        If ratiox > ratioy Then
            escala = CDbl(Me.Height) / imagenCapturada.Height
            mTamanyoAjustado = New Size(CInt(imagenCapturada.Width * escala), CInt(imagenCapturada.Height * escala))
        Else
            escala = CDbl(Me.Width) / imagenCapturada.Width
            mTamanyoAjustado = New Size(CInt(imagenCapturada.Width * escala), CInt(imagenCapturada.Height * escala))
        End If
        ' Only the dimensions are kept, so the measuring frame is released at once.
        imagenCapturada.Dispose()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disconnects the driver and destroys the capture window before the box itself goes away.
        VerVideoStop()
        MyBase.Dispose(disposing)
    End Sub


End Class
