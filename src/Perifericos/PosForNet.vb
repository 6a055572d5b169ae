' Finds and creates POS for .NET devices, and converts bitmaps to one bit per pixel. Device rows
' carry the device kind in PFN_Tipo and the service object name in PFN_Identificador.
' BuscarDispositivo walks the PosExplorer device list, classifies each entry by its type name and
' returns an instance of the first match, filling in the name when none was given. A shared flag
' remembers a failed PosExplorer creation so that later lookups return nothing at once, and
' Imagen1bit uses the GDI imports to copy a bitmap into a two-colour DIB section.
Imports WPF = Microsoft.PointOfService
Imports System.Drawing
Imports System.Runtime.InteropServices

Public Class PosForNet

  ''' <summary>
  ''' Values are read from the PFN_Tipo column; Desconocido marks explorer entries of any other
  ''' device type.
  ''' </summary>
  Public Enum TipoDispositivo
    Ninguno = 0
    Impresora = 1
    Cajon = 2
    Display = 3
    Balanza = 4
    LectorTarjetas = 5
    CajonAutomatico = 6
    Desconocido = 99
  End Enum
    ''' <summary>
    ''' Shared by all callers, and nothing here sets it back to False.
    ''' </summary>
    Private Shared mPosExplorerError As Boolean

#Region "DLLs para impresion en coordenadas"

  <DllImport("gdi32.dll")>
  Public Shared Function DeleteObject(hObject As IntPtr) As Boolean
  End Function

  <DllImport("user32.dll")>
  Public Shared Function InvalidateRect(hwnd As IntPtr, rect As IntPtr, bErase As Integer) As Integer
  End Function

  <DllImport("user32.dll")>
  Public Shared Function GetDC(hwnd As IntPtr) As IntPtr
  End Function

  <DllImport("gdi32.dll")>
  Public Shared Function CreateCompatibleDC(hdc As IntPtr) As IntPtr
  End Function

  <DllImport("user32.dll")>
  Public Shared Function ReleaseDC(hwnd As IntPtr, hdc As IntPtr) As Integer
  End Function

  <DllImport("gdi32.dll")>
  Public Shared Function DeleteDC(hdc As IntPtr) As Integer
  End Function

  <DllImport("gdi32.dll")>
  Public Shared Function SelectObject(hdc As IntPtr, hgdiobj As IntPtr) As IntPtr
  End Function

  <DllImport("gdi32.dll")>
  Public Shared Function BitBlt(hdcDst As IntPtr, xDst As Integer, yDst As Integer, w As Integer, h As Integer, hdcSrc As IntPtr, xSrc As Integer, ySrc As Integer, rop As Integer) As Integer
  End Function

  ''' <summary>
  ''' BITMAPINFOHEADER fields followed by an inline colour table. SizeConst fixes the marshalled
  ''' table at 256 entries, which is why Imagen1bit allocates cols with 256 elements.
  ''' </summary>
  Public Structure BITMAPINFO
    Public biSize As UInteger
    Public biWidth As Integer
    Public biHeight As Integer
    Public biPlanes As Short
    Public biBitCount As Short
    Public biCompression As UInteger
    Public biSizeImage As UInteger
    Public biXPelsPerMeter As Integer
    Public biYPelsPerMeter As Integer
    Public biClrUsed As UInteger
    Public biClrImportant As UInteger

    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
    Public cols() As UInteger
  End Structure

  <DllImport("gdi32.dll")>
  Private Shared Function CreateDIBSection(hdc As IntPtr, ByRef bmi As BITMAPINFO, Usage As UInteger, bits As IntPtr, hSection As IntPtr, dwOffset As UInteger) As IntPtr
  End Function

#End Region


    Public Shared Function TipoDeDispositivo(drImpresora As DataRow) As TipoDispositivo
        ' A missing row or column gives Ninguno. Otherwise the stored number is cast without
        ' checking that it is a defined member.
        If drImpresora Is Nothing OrElse Not drImpresora.Table.Columns.Contains("PFN_Tipo") Then Return TipoDispositivo.Ninguno
        Return CType(CInt(drImpresora("PFN_Tipo")), TipoDispositivo)
    End Function

    Public Shared Function Identificador(drImpresora As DataRow) As String
        ' An empty result tells BuscarDispositivo to take the first device of the requested kind.
        If drImpresora Is Nothing OrElse Not drImpresora.Table.Columns.Contains("PFN_Identificador") Then Return ""
        Return CStr(drImpresora("PFN_Identificador"))
    End Function

    Public Shared Function ListarDispositivos(TipoDisp As TipoDispositivo) As List(Of String)
        'Con el explorador de objetos de la tpv, buscar los dispositivos del tipo indicado
        Dim objExplorador As WPF.PosExplorer = zDamePosExplorer()
        Dim lista As New List(Of String)
        ' When PosExplorer can't be created, the result is an empty list rather than Nothing.
        If objExplorador Is Nothing Then Return lista

        Dim Coleccion As WPF.DeviceCollection = objExplorador.GetDevices(WPF.DeviceCompatibilities.OposAndCompatibilityLevel1)
        For Each di As WPF.DeviceInfo In Coleccion
            ' Entries without a service object name are skipped, since that name is what callers
            ' use as the identifier.
            If di.ServiceObjectName IsNot Nothing Then
                If zDameTipoDispositivo(di) = TipoDisp Then lista.Add(di.ServiceObjectName.ToString)
            End If
        Next
        Return lista
    End Function

    Public Shared Function BuscarDispositivo(TipoDisp As TipoDispositivo, ByRef Identificador As String) As WPF.PosCommon

        Dim Explorador As WPF.PosExplorer = zDamePosExplorer()
        If Explorador Is Nothing Then Return Nothing

    Dim Coleccion As WPF.DeviceCollection = Explorador.GetDevices(WPF.DeviceCompatibilities.OposAndCompatibilityLevel1)

        For Each DeviceInfo As WPF.DeviceInfo In Coleccion
            If DeviceInfo.ServiceObjectName IsNot Nothing Then
                If zDameTipoDispositivo(DeviceInfo) = TipoDisp Then
                    ' Names are compared ignoring case. An empty Identificador accepts the first
                    ' device of the kind and is overwritten with its name, which the caller
                    ' receives through ByRef.
                    If Identificador = "" OrElse String.Compare(DeviceInfo.ServiceObjectName.ToString(), Identificador, True) = 0 Then
                        If Identificador = "" Then Identificador = DeviceInfo.ServiceObjectName.ToString

                        Try
                            ' The instance is returned unopened; callers such as
                            ' HAL_LectorTarjetasPosForNet open, claim and enable it.
                            BuscarDispositivo = CType(Explorador.CreateInstance(DeviceInfo), WPF.PosCommon)
                            Return BuscarDispositivo
                        Catch ex As Exception
                            ' A failed CreateInstance ends the search instead of trying later
                            ' matches.
                            Return Nothing
                        End Try
                    End If
                End If
            End If
        Next


        Return Nothing
    End Function

    Private Shared Function zDamePosExplorer() As WPF.PosExplorer
    'Trate de obtener una instancia del explorador de objetos POS; si falla, marca la clase como errónea
    'y en el futuro devuelve siempre nothing.
        If mPosExplorerError Then Return Nothing
        Try
            ' A new explorer is created on every call as long as no failure has been seen.
            Return New WPF.PosExplorer
        Catch ex As Exception
            mPosExplorerError = True
            Return Nothing
        End Try
    End Function

    Private Shared Function zDameTipoDispositivo(d As WPF.DeviceInfo) As TipoDispositivo
        ' DeviceInfo.Type is matched against POS for .NET class names; for example, an entry of
        ' type "Msr" maps to LectorTarjetas.
        Select Case d.Type
            Case GetType(WPF.PosPrinter).Name : Return TipoDispositivo.Impresora
            Case GetType(WPF.CashDrawer).Name : Return TipoDispositivo.Cajon
            Case GetType(WPF.LineDisplay).Name : Return TipoDispositivo.Display
            Case GetType(WPF.Scale).Name : Return TipoDispositivo.Balanza
            Case GetType(WPF.Msr).Name : Return TipoDispositivo.LectorTarjetas
            Case GetType(WPF.CashChanger).Name : Return TipoDispositivo.CajonAutomatico

            Case Else : Return TipoDispositivo.Desconocido
        End Select
    End Function

    Public Shared Function Imagen1bit(ByVal b As Bitmap) As Bitmap
        Dim w As Integer = b.Width
        Dim h As Integer = b.Height
        ' GetHbitmap creates a separate GDI bitmap that this function owns and deletes at the end.
        Dim hbm As IntPtr = b.GetHbitmap()
        Dim bmi As New BITMAPINFO
        ' 40 is the size of the header part. A positive height makes a bottom-up DIB.
        bmi.biSize = 40
        bmi.biWidth = w
        bmi.biHeight = h
        bmi.biPlanes = 1
        bmi.biBitCount = 1
        bmi.biCompression = 0
        ' The width is rounded up to a multiple of 8 bits and then converted to bytes. For
        ' example, w=10 and h=4 give 16*4/8 = 8.
        bmi.biSizeImage = CUInt(((w + 7) And 4294967288) * h / 8)
        bmi.biXPelsPerMeter = 1000000
        bmi.biYPelsPerMeter = 1000000
        bmi.biClrUsed = 2
        bmi.biClrImportant = 2

        bmi.cols = New UInteger(255) {}
        ' Palette entry 0 is black and entry 1 is white; GDI maps each source pixel to one of the
        ' two during the blit.
        bmi.cols(0) = MAKERGB(0, 0, 0)
        bmi.cols(1) = MAKERGB(255, 255, 255)

        Dim bits As IntPtr
        ' Usage 0 means the colour table holds RGB values, and bits receives a pointer to the
        ' DIB's pixel memory.
        Dim dib As IntPtr = CreateDIBSection(IntPtr.Zero, bmi, 0, bits, IntPtr.Zero, 0)

        Dim screen_dc As IntPtr = GetDC(IntPtr.Zero)
        Dim src_dc As IntPtr = CreateCompatibleDC(screen_dc)

        SelectObject(src_dc, hbm)

        Dim dst_dc As IntPtr = CreateCompatibleDC(screen_dc)
        SelectObject(dst_dc, dib)

        ' &HCC0020 is SRCCOPY, a straight copy from the source bitmap into the 1-bit surface
        ' selected in dst_dc.
        BitBlt(dst_dc, 0, 0, w, h, src_dc, 0, 0, &HCC0020)

        ' The managed Bitmap is built from the DIB before its handle is deleted below.
        Dim b2 As Bitmap = Bitmap.FromHbitmap(dib)

        DeleteDC(src_dc)
        DeleteDC(dst_dc)
        ReleaseDC(IntPtr.Zero, screen_dc)
        DeleteObject(hbm)
        DeleteObject(dib)

        Return b2
    End Function

    Private Shared Function MAKERGB(r As Integer, g As Integer, b As Integer) As UInteger
        ' Packs the colour as &H00RRGGBB, which matches the RGBQUAD layout with blue in the low
        ' byte. MAKERGB(1, 2, 3) gives &H010203, and each part is masked to 0 to 255.
        Return (CUInt(b And 255) Or CUInt((g And 255) << 8) Or CUInt((r And 255) << 16))
    End Function

End Class
