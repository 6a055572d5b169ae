Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class TellaNoRTF_Imprimible
    Inherits RichTextBox



    ''' <summary>
    ''' Converts hundredths of an inch, the unit of the print bounds, into the twips used by
    ''' EM_FORMATRANGE: 100 (one inch) * 14.4 = 1440 twips.
    ''' </summary>
    Private Const AnInch As Double = 14.4

    ''' <summary>
    ''' Sequential layout matches the native RECT, CHARRANGE and FORMATRANGE structures that
    ''' EM_FORMATRANGE reads.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Private Structure CHARRANGE
        Dim cpMin As Integer
        Dim cpMax As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Private Structure FORMATRANGE
        Dim hdc As IntPtr
        Dim hdcTarget As IntPtr
        Dim rc As RECT
        Dim rcPage As RECT
        Dim chrg As CHARRANGE
    End Structure

    ''' <summary>
    ''' Index of the first character not yet printed; it carries over between the pages of one job.
    ''' </summary>
    Private checkPrint As Integer
    Private Const WM_USER As Integer = &H400
    Private Const EM_FORMATRANGE As Integer = WM_USER + 57

    Private Declare Function SendMessage Lib "USER32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr


    ''' <summary>
    ''' Renders characters charFrom to charTo inside the page margins and returns the index of the
    ''' first character that did not fit, which is where the next page starts.
    ''' </summary>
    Private Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
        ' Specify which characters to print
        Dim cr As CHARRANGE
        cr.cpMin = charFrom
        cr.cpMax = charTo

        ' Do print so specify the printable area of the page
        Dim rc As RECT
        rc.Top = CInt(e.MarginBounds.Top * AnInch)
        rc.Bottom = CInt(e.MarginBounds.Bottom * AnInch)
        rc.Left = CInt(e.MarginBounds.Left * AnInch)
        rc.Right = CInt(e.MarginBounds.Right * AnInch)
        Dim rcPage As RECT
        rcPage.Top = CInt(e.PageBounds.Top * AnInch)
        rcPage.Bottom = CInt(e.PageBounds.Bottom * AnInch)
        rcPage.Left = CInt(e.PageBounds.Left * AnInch)
        rcPage.Right = CInt(e.PageBounds.Right * AnInch)

        ' Tell the control to do the printing on the Graphics object
        Dim hdc As IntPtr = e.Graphics.GetHdc
        Dim fr As FORMATRANGE
        fr.chrg = cr
        ' The printer context is both the render target and the measuring device, so line breaks
        ' match the printed output.
        fr.hdc = hdc
        fr.hdcTarget = hdc
        fr.rc = rc
        fr.rcPage = rcPage

        Dim res As IntPtr = IntPtr.Zero
        Dim wpar As IntPtr = IntPtr.Zero
        ' A non-zero wParam renders the text; zero would only measure it.
        wpar = CType(1, IntPtr)
        Dim lpar As IntPtr = IntPtr.Zero
        ' The structure is copied to unmanaged memory because the message takes a pointer; it is
        ' freed right after, since SendMessage returns only once the control has processed it.
        lpar = Marshal.AllocCoTaskMem(Marshal.SizeOf(fr))
        Marshal.StructureToPtr(fr, lpar, False)

        res = SendMessage(Handle, EM_FORMATRANGE, wpar, lpar)
        Marshal.FreeCoTaskMem(lpar)

        ' The Graphics object cannot be drawn on again until the handle is released.
        e.Graphics.ReleaseHdc(hdc)
        Return res.ToInt32
    End Function

    ''' <summary>
    ''' Imprime un elemento que exporte la interfaz zIImpresionElementos dentro de los bordes de dicho elemento
    ''' </summary>
    ''' <param name="g">Graphics de la impresora del documento</param>
    ''' <param name="Elemento">Elemento de impresión en el que se imprime el control</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function PrintElementoImpresion(ByVal g As Graphics, ByVal Elemento As zIImpresionElementos) As Integer


        ' Specify which characters to print
        Dim cr As CHARRANGE
        ' Always the whole text into the element's bounds; characters from the returned index
        ' onward are not printed by this call.
        cr.cpMin = 0
        cr.cpMax = Me.TextLength


        ' Do print so specify the printable area of the page
        Dim rc As RECT
        ' zBordes is scaled like the page bounds, so it is taken as hundredths of an inch.
        rc.Top = CInt(Elemento.zBordes.Top * AnInch)
        rc.Bottom = CInt(Elemento.zBordes.Bottom * AnInch)
        rc.Left = CInt(Elemento.zBordes.Left * AnInch)
        rc.Right = CInt(Elemento.zBordes.Right * AnInch)


        Dim rcPage As RECT
        ' The page rectangle starts at the origin and extends to the clip bounds of g.
        rcPage.Top = 0
        rcPage.Bottom = CInt(g.ClipBounds.Bottom * AnInch)
        rcPage.Left = 0
        rcPage.Right = CInt(g.ClipBounds.Right * AnInch)



        Dim hdc As IntPtr = g.GetHdc
        Dim fr As FORMATRANGE
        fr.chrg = cr
        fr.hdc = hdc
        fr.hdcTarget = hdc
        fr.rc = rc
        fr.rcPage = rcPage

        Dim res As IntPtr = IntPtr.Zero
        Dim wpar As IntPtr = IntPtr.Zero
        wpar = CType(1, IntPtr)
        Dim lpar As IntPtr = IntPtr.Zero
        lpar = Marshal.AllocCoTaskMem(Marshal.SizeOf(fr))
        Marshal.StructureToPtr(fr, lpar, False)

        res = SendMessage(Handle, EM_FORMATRANGE, wpar, lpar)
        Marshal.FreeCoTaskMem(lpar)

        g.ReleaseHdc(hdc)
        Return res.ToInt32
    End Function

    ''' <summary>
    ''' Imprime el contenido del control, en la impresora y dispositivo de las propiedades seleccionadas por el usuario.
    ''' Se eliminan los márgenes de la página.
    ''' </summary>
    ''' <param name="NombreDocumento">Nombre descriptivo del documento, que aparecerá en la cola de impresión.</param>
    ''' <param name="ps">PrinterSetting a utilizar en la impresión</param>
    ''' <remarks></remarks>
    Public Sub ImprimirSinMargenes(ByVal NombreDocumento As String, ByVal ps As PrinterSettings)
        Imprimir(NombreDocumento, ps, True)
    End Sub

    ''' <summary>
    ''' Imprime el contenido del control, en la impresora y dispositivo de las propiedades seleccionadas por el usuario.
    ''' Se eliminan los márgenes de la página.
    ''' </summary>
    ''' <param name="NombreDocumento">Nombre descriptivo del documento, que aparecerá en la cola de impresión.</param>
    ''' <remarks></remarks>
    Public Sub ImprimirSinMargenes(ByVal NombreDocumento As String)
        Imprimir(NombreDocumento, Nothing, True)
    End Sub

    ''' <summary>
    ''' Imprime el contenido del control, en la impresora y dispositivo de las propiedades seleccionadas por el usuario.
    ''' Los márgenes utilizados son los de la impresora, es decir, no se garantiza que el documento se adapte a ningún espacio.
    ''' </summary>
    ''' <param name="NombreDocumento">Nombre descriptivo del documento, que aparecerá en la cola de impresión.</param>
    ''' <remarks></remarks>
    Public Sub Imprimir(ByVal NombreDocumento As String)
        Imprimir(NombreDocumento, Nothing, False)
    End Sub

    ''' <summary>
    ''' Imprime el contenido del control, en la impresora y dispositivo de las propiedades seleccionadas por el usuario.
    ''' Los márgenes utilizados son los de la impresora, es decir, no se garantiza que el documento se adapte a ningún espacio.
    ''' </summary>
    ''' <param name="NombreDocumento">Nombre descriptivo del documento, que aparecerá en la cola de impresión.</param>
    ''' <param name="ps">PrinterSetting a utilizar en la impresión</param>
    ''' <remarks></remarks>
    Public Sub Imprimir(ByVal NombreDocumento As String, ByVal ps As PrinterSettings)
        Imprimir(NombreDocumento, ps, False)
    End Sub

    ''' <summary>
    ''' Imprime el contenido del control, en la impresora y dispositivo de las propiedades seleccionadas por el usuario.
    ''' </summary>
    ''' <param name="NombreDocumento">Nombre descriptivo del documento, que aparecerá en la cola de impresión.</param>
    ''' <param name="ps">PrinterSetting a utilizar en la impresión</param>
    ''' <param name="eliminarMargenes">Indica si se eliminarán los márgenes de la impresión</param>
    ''' <remarks></remarks>
    Private Sub Imprimir(ByVal NombreDocumento As String, ByVal ps As PrinterSettings, ByVal eliminarMargenes As Boolean)
        ' Empty text prints nothing and shows no dialog.
        If TextLength <> 0 Then
            If ps Is Nothing Then
                Try
                    Using pd As New PrintDialog()
                    pd.UseEXDialog = True
                    ' Cancelling the dialog ends without printing.
                    If pd.ShowDialog() <> DialogResult.OK Then
                        Exit Sub
                    End If
                    ps = pd.PrinterSettings
                    End Using
                Catch ex As Exception
                    zInterCU.MessageBoxOk(ex.Message, zMsgBox.EstiloBasico.Medio, 0, False)
                End Try
            End If
            Try
                ' Reset so each job starts from the first character.
                checkPrint = 0
                Using doc As New PrintDocument()
                ' StandardPrintController prints without the progress dialog that the default
                ' controller shows.
                doc.PrintController = New StandardPrintController()
                doc.PrinterSettings = ps
                If eliminarMargenes Then
                    ' The MarginBounds passed to each page come from these margins, so zero
                    ' margins use the whole page.
                    doc.DefaultPageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
                End If
                doc.DocumentName = NombreDocumento
                AddHandler doc.PrintPage, AddressOf zImprimirPagina
                doc.Print()
                End Using
            Catch ex As Exception
                zInterCU.MessageBoxOk(ex.Message, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        End If
    End Sub

    Private Sub zImprimirPagina(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        checkPrint = Print(checkPrint, TextLength, ev)
        ' Another page is requested while characters remain.
        If checkPrint < TextLength Then
            ev.HasMorePages = True
            Exit Sub
        End If
        ' Releases the device information the control cached while formatting.
        SendMessage(Handle, EM_FORMATRANGE, IntPtr.Zero, IntPtr.Zero)
        ev.HasMorePages = False
    End Sub

End Class
