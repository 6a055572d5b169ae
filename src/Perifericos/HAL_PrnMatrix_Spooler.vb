' Sends raw byte streams to a Windows print queue through the winspool API, as the spooler-backed
' variant of HAL_PrnMatrix. Imprimir turns its StringBuilderImpresion into bytes and hands them to
' ImprimirBytes. ImprimirBytes opens the queue, wraps the bytes in one RAW document with one page
' and writes them. It then ends the page and the document and closes the handle, in the reverse
' order of opening. When a print fails, a Win32 error code is stored in UltimoErrorPrn and a line
' is added to zLogPerifericos. PurgarImpresora opens the queue with administrative access to clear
' it before the base purge runs, and TestImpresoraSpooler only checks whether a queue name can be
' opened.
Imports System
Imports System.Runtime.InteropServices
Imports System.Text

Public Class HAL_PrnMatrix_Spooler
    Inherits Perifericos.HAL_PrnMatrix

    ''' <summary>
    ''' Command value passed to SetPrinter that deletes every job waiting on the queue.
    ''' </summary>
    Const PRINTER_CONTROL_PURGE As Integer = 3
    Const STANDARD_RIGHTS_REQUIRED As Integer = &HF0000
    Const PRINTER_ACCESS_ADMINISTER As Integer = &H4
    Const PRINTER_ACCESS_USE As Integer = &H8
    ''' <summary>
    ''' Combined mask 0xF0000 Or 0x4 Or 0x8 = 0xF000C; purging needs administer rights, which a
    ''' default open does not request.
    ''' </summary>
    Const PRINTER_ALL_ACCESS As Integer = (STANDARD_RIGHTS_REQUIRED Or PRINTER_ACCESS_ADMINISTER Or PRINTER_ACCESS_USE)

    ''' <summary>
    ''' Mirrors the Windows PRINTER_DEFAULTS record; being a class, it is marshalled as a pointer. A
    ''' fresh instance has null data type and device mode and zero requested access, so the queue's
    ''' own defaults apply.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> Public Class Printer_Defaults
        Public pDataType As IntPtr
        Public pDevMode As IntPtr
        Public permissions As Integer
    End Class

    ''' <summary>
    ''' The handle comes back through hPrinter; SetLastError lets callers read the failure code with
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("winspool.Drv", EntryPoint:="OpenPrinterW", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function OpenPrinter(
       ByVal src As String, ByRef hPrinter As IntPtr, ByVal pd As Printer_Defaults) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function ClosePrinter(
       ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterW", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function StartDocPrinter(
    ByVal hPrinter As IntPtr, ByVal level As Integer, ByRef pDI As DOCINFOW) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function EndDocPrinter(
    ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function StartPagePrinter(
    ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function EndPagePrinter(
    ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="WritePrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function WritePrinter(
    ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="SetPrinterA", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function SetPrinter(
              ByVal hPrinter As IntPtr, ByVal dwLevel As Integer, ByVal pPrinter As IntPtr, ByVal dwCommand As Integer) As Boolean
    End Function
    ''' <summary>
    ''' Binds the same WritePrinter entry point as above, but takes a managed Byte array, so
    ''' ImprimirBytes can pass its buffer without copying it to unmanaged memory first.
    ''' </summary>
    <DllImport("winspool.Drv", EntryPoint:="WritePrinter", ExactSpelling:=True, SetLastError:=True, CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.StdCall)> Public Shared Function WritePrinter2(
           ByVal hPrinter As IntPtr, ByVal pBytes As Byte(), ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Level-1 document description for StartDocPrinter; pOutputFile is left Nothing so output goes
    ''' to the printer port, and a pDataType of "RAW" makes the spooler pass the bytes to the device
    ''' unchanged.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)> Public Structure DOCINFOW
        <MarshalAs(UnmanagedType.LPWStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pDataType As String
    End Structure

    Public Sub New(ByVal Nombre As String)
        MyBase.New(Nombre)
        Me.UltimoErrorPrn = 0
    End Sub

    ''' <summary>
    ''' A missing or empty builder returns 0, the same code as a successful print, without touching
    ''' the spooler.
    ''' </summary>
    Public Overrides Function Imprimir(ByVal szString As StringBuilderImpresion) As Integer
        If szString Is Nothing OrElse szString.StringBuilder.Length = 0 Then Return 0
        Return ImprimirBytes(szString.DameCadenaBytesImpresion())
    End Function


    ''' <summary>
    ''' Returns 0 on success or a Win32 error code on failure; a missing or empty array returns 0
    ''' before any handle is opened.
    ''' </summary>
    Public Function ImprimirBytes(ByVal bytesToPrint() As Byte) As Integer
        If bytesToPrint Is Nothing OrElse bytesToPrint.Length = 0 Then Return 0

        Dim PrinterInfo As New DOCINFOW
        Dim hPrinter As IntPtr
        Dim dwWritten As Integer
        Dim res As Integer
        Dim bPrint As Boolean

        res = 0
        bPrint = False

        ' If the open fails, none of the inner calls run and res stays 0, so the block after this
        ' one reads the error code instead.
        If OpenPrinter(Me.PrinterName, hPrinter, New Printer_Defaults) Then
            ' The per-instance counter is appended to a fixed prefix to give each job its own
            ' document name; the third job on an instance ends in "3".
            Me.NumImpresiones += 1
            PrinterInfo.pDocName = "BDP-NET Sp" + Me.NumImpresiones.ToString
            PrinterInfo.pDataType = "RAW"
            ' Level 1 tells the spooler the structure passed is the DOCINFOW layout declared
            ' above.
            If StartDocPrinter(hPrinter, 1, PrinterInfo) Then
                If StartPagePrinter(hPrinter) Then
                    Try
                        bPrint = Perifericos.HAL_PrnMatrix_Spooler.WritePrinter2(hPrinter, bytesToPrint, bytesToPrint.Length, dwWritten)
                        ' The error code is read straight after the failing call, before
                        ' EndPagePrinter can overwrite the thread's last error.
                        If Not bPrint Then res = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                    Catch ex As Exception
                        ' An exception here leaves res at 0, so the fallback after the block
                        ' supplies the error code.
                        bPrint = False
                    End Try
                    ' Page and document are ended even after a failed write, and ClosePrinter runs
                    ' on every path where the open succeeded, so no handle or job is left open.
                    EndPagePrinter(hPrinter)
                Else
                    res = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
                End If
                EndDocPrinter(hPrinter)
            Else
                res = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
            End If
            ClosePrinter(hPrinter)
        End If

        ' bPrint is True only after a successful write, so a failed open, document start, page
        ' start or write all land here.
        If bPrint = False Then
            If res = 0 Then res = System.Runtime.InteropServices.Marshal.GetLastWin32Error()
            Me.UltimoErrorPrn = res
            Perifericos.zLogPerifericos.Add(String.Format("SPOOLER - ({0}) - Error Win32: {1}", Me.PrinterName, res))
        End If

        Return res
    End Function

    ''' <summary>
    ''' Return values are not checked, so the base purge runs whether or not the spooler queue could
    ''' be opened and purged.
    ''' </summary>
    Public Overrides Sub PurgarImpresora()
        Dim hPrinter As IntPtr
        Dim pd As Printer_Defaults

        pd = New Printer_Defaults
        pd.permissions = PRINTER_ALL_ACCESS

        OpenPrinter(Me.PrinterName, hPrinter, pd)
        SetPrinter(hPrinter, 0, IntPtr.Zero, PRINTER_CONTROL_PURGE)
        ClosePrinter(hPrinter)

        MyBase.PurgarImpresora()

    End Sub

    ''' <summary>
    ''' Returns True only when the name can be opened; the handle is closed straight away and an
    ''' exception is reported as False.
    ''' </summary>
    Public Shared Function TestImpresoraSpooler(ByVal sImpresora As String) As Boolean
        Dim Res As Boolean
        Dim hPrinter As IntPtr
        Dim pd As Printer_Defaults

        Try
            pd = New Printer_Defaults
            Res = OpenPrinter(sImpresora, hPrinter, pd)
            ClosePrinter(hPrinter)
        Catch ex As Exception
            Res = False
        End Try

        Return Res
    End Function

End Class
