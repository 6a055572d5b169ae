' Chooses and caches the printer object used for a printer configuration row. DamePrinter first
' asks DamePrinterPosForNet for a POS for .NET printer, and otherwise maps the row's Asignacion
' name to a HAL_PrnMatrix subclass through DamePrinterSerie. DamePrinterSerie chooses the type
' from name prefixes and reuses instances from mDispositivos under a lock. Android printers come
' from a single lazily created GestorAndroidPrinter. The Imprimir, ImprimirSeguro and
' PurgarImpresora entry points only create HAL_TareaImpresionMatrix tasks, and only the
' synchronous print returns a real result.
Imports Microsoft.PointOfService

Public Class HAL_SelectorPrnMatrix

    ''' <summary>
    ''' Chosen by DamePrinterSerie from the start of the printer name; SpoolerWindows is the default
    ''' when no listed prefix matches.
    ''' </summary>
    Private Enum TipoDispositivo
        SpoolerWindows
        PrinterStation
        BlueToothGalvonia
        AndroidPrinterMat
        HttpAPIPaytefPrinter
        BMPDibalEtiq
        BMPDibalTick
    End Enum


    ''' <summary>
    ''' Compared with StartsWith against the printer name, so a suffix such as a number may follow
    ''' each prefix.
    ''' </summary>
    Public Const OmanPsCadena As String = "PrinterStation Galvonia N."
    Public Const OmanBtCadena As String = "BlueTooth Galvonia"
    Public Const AndroidSunmiCadena As String = "Android SUNMI v1"
    Public Const AndroidMatCadena As String = "BlueTooth Android MAT"
    Public Const AndroidEscPosBitmapCadena As String = "BlueTooth Android DRV"
    Public Const AndroidItosCm35 As String = "Android ITOS CM35"
    Public Const AndroidItosDojoDuo As String = "Android DojoPocket Duo"
    Public Const AndroidHonei As String = "Android Honei"
    Public Const AndroidPaytefCadena As String = "Android Paytef"
    Public Const AndroidEcopaynetCadena As String = "Android Ecopaynet"

    Public Const PruebaBMP As String = "PruebaBMP"
    Public Const BMPDibalEtiq As String = "Dibal CS-1200 Etiquetadora"
    Public Const BMPDibalTick As String = "Dibal CS-1200 Ticket"
    ''' <summary>
    ''' Shared by all threads and locked in DamePrinterSerie; keys are a type prefix plus, for some
    ''' types, the name or a device serial.
    ''' </summary>
    Private Shared mDispositivos As New Dictionary(Of String, HAL_PrnMatrix)
    ''' <summary>
    ''' Keyed by the value of PosForNet.Identificador for the row.
    ''' </summary>
    Private Shared mDiccionarioPosForNet As New Dictionary(Of String, HAL_ImpresoraPosForNet)
    Private Shared SpoolerCadena As String = "SpoolerWindows"

    Private Shared gestorPrintAndroid As GestorAndroidPrinter

    ''' <summary>
    ''' A missing row gives a fresh, uncached "Neutra" instance.
    ''' </summary>
    Public Shared Function DamePrinter(ByVal drImpresora As DataRow, DispositivoOrigen As IdenticadorDispositivo) _
        As HAL_PrnMatrix

        If drImpresora Is Nothing Then Return New HAL_PrnMatrix("Neutra")

        Dim impresoraPos As HAL_ImpresoraPosForNet = DamePrinterPosForNet(drImpresora, False)
        If impresoraPos IsNot Nothing Then Return impresoraPos

        Return DamePrinterSerie(drImpresora.Item("Asignacion"), DispositivoOrigen)

    End Function

    ''' <summary>
    ''' Returns Nothing for non-printer device types or when no device is found, which makes
    ''' DamePrinter fall back to DamePrinterSerie.
    ''' </summary>
    Public Shared Function DamePrinterPosForNet(ByVal drImpresora As DataRow, EsParaEtiquetas As Boolean) _
        As HAL_ImpresoraPosForNet

        Dim VIDPID As String = PosForNet.Identificador(drImpresora)
        Dim dispo As PosForNet.TipoDispositivo = PosForNet.TipoDeDispositivo(drImpresora)

        ' Sólo gestionamos las impresoras.
        If dispo <> PosForNet.TipoDispositivo.Impresora Then Return Nothing

        If mDiccionarioPosForNet Is Nothing Then mDiccionarioPosForNet = New Dictionary(Of String, HAL_ImpresoraPosForNet)

        SyncLock (mDiccionarioPosForNet)

            Dim res As HAL_ImpresoraPosForNet

            ' An empty identifier with a non-empty cache returns the first cached printer in
            ' dictionary order. With an empty cache it goes on to the search below, so "" itself
            ' can become a key.
            If VIDPID = "" AndAlso mDiccionarioPosForNet.Count > 0 Then

                'Hemos solicitado una impresora de cualquier fabricante, retornamos la primera.
                For Each res In mDiccionarioPosForNet.Values
                    res.ActualizarParametrosImpresora(drImpresora, EsParaEtiquetas)
                    Return res
                Next
            End If

            If mDiccionarioPosForNet.ContainsKey(VIDPID) Then
                res = mDiccionarioPosForNet.Item(VIDPID)
                res.ActualizarParametrosImpresora(drImpresora, EsParaEtiquetas)
                Return res
            End If

            'En caso de no estar conectada, la buscamos
            Dim resbuscar As Microsoft.PointOfService.PosCommon = PosForNet.BuscarDispositivo(dispo, VIDPID)
            If resbuscar Is Nothing Then Return Nothing ' No se ha encontrado


            ' PRODUCTO: se ha encontrado
            Select Case VIDPID.ToUpperInvariant()
                Case "DIBAL POSPRINTER"
                    res = New HAL_ImpresoraPosForNet_DIBAL(drImpresora, DirectCast(resbuscar, Microsoft.PointOfService.PosPrinter), EsParaEtiquetas)
                Case "DIBAL POSPRINTER EXTERNAL"
                    res = New HAL_ImpresoraPosForNet_DIBAL_Externa(drImpresora, DirectCast(resbuscar, Microsoft.PointOfService.PosPrinter))
                Case Else
                    res = New HAL_ImpresoraPosForNet(DirectCast(resbuscar, Microsoft.PointOfService.PosPrinter))
            End Select

            ' Added only after construction succeeds, so a failing constructor leaves nothing
            ' cached.
            mDiccionarioPosForNet.Add(VIDPID, res)

            Return res
        End SyncLock

    End Function

    ''' <summary>
    ''' Every prefix check runs and a later match overrides an earlier one. Names starting with none
    ''' of the checked prefixes, including "Android Paytef" or "BlueTooth Android DRV", get the
    ''' spooler. Both the SUNMI and MAT prefixes select AndroidPrinterMat.
    ''' </summary>
    Friend Shared Function DamePrinterSerie(ByVal Nombre As String, DispositivoOrigen As IdenticadorDispositivo) As HAL_PrnMatrix

        If Nombre Is Nothing Then Nombre = ""

        Dim TipoDisp As TipoDispositivo = TipoDispositivo.SpoolerWindows
        If Nombre.StartsWith(OmanPsCadena) Then TipoDisp = TipoDispositivo.PrinterStation
        If Nombre.StartsWith(OmanBtCadena) Then TipoDisp = TipoDispositivo.BlueToothGalvonia
        If Nombre.StartsWith(AndroidSunmiCadena) Then TipoDisp = TipoDispositivo.AndroidPrinterMat
        If Nombre.StartsWith(AndroidMatCadena) Then TipoDisp = TipoDispositivo.AndroidPrinterMat

        If Nombre.StartsWith(BMPDibalEtiq) Then TipoDisp = TipoDispositivo.BMPDibalEtiq
        If Nombre.StartsWith(BMPDibalTick) Then TipoDisp = TipoDispositivo.BMPDibalTick

        ' This neutral instance is returned when no case below replaces it, such as a Bluetooth
        ' name without a serial or an Android name from a non-Android device.
        Dim Resultado As HAL_PrnMatrix = New HAL_PrnMatrix(Nombre)

        SyncLock mDispositivos

            Select Case TipoDisp
                Case TipoDispositivo.SpoolerWindows

                    ' The name is part of the key, so each Windows queue gets its own cached
                    ' instance.
                    Dim Clave As String = SpoolerCadena & Nombre
                    If mDispositivos.ContainsKey(Clave) Then
                        Resultado = mDispositivos(Clave)
                        Resultado.PrinterName = Nombre
                        Return Resultado
                    End If

                    Resultado = New HAL_PrnMatrix_Spooler(Nombre)
                    mDispositivos.Add(Clave, Resultado)

                Case TipoDispositivo.PrinterStation

                    ' The key omits the name, so every PrinterStation name shares one instance:
                    ' asking for "...N.1" and then "...N.2" returns the same object with
                    ' PrinterName set to "...N.2".
                    Dim Clave As String = OmanPsCadena
                    If mDispositivos.ContainsKey(Clave) Then
                        Resultado = mDispositivos(Clave)
                        Resultado.PrinterName = Nombre
                        Return Resultado
                    End If

                    Resultado = New HAL_PrnMatrix_PrinterStation(Nombre)
                    mDispositivos.Add(Clave, Resultado)

                Case TipoDispositivo.BlueToothGalvonia

                    ' A serial of zero or less returns the uncached neutral instance; otherwise
                    ' the key holds the serial, giving one instance per device whatever the exact
                    ' name.
                    If DispositivoOrigen.SNR <= 0 Then Return Resultado

                    Dim Clave As String = OmanBtCadena & DispositivoOrigen.SNR.ToString
                    If mDispositivos.ContainsKey(Clave) Then
                        Resultado = mDispositivos(Clave)
                        Resultado.PrinterName = Nombre
                        Return Resultado
                    End If


                    ' Both classes are cached under the same key, so the class picked on the first
                    ' call for a serial is kept for later calls.
                    If DispositivoOrigen.EsClassic Then
                        Resultado = New HAL_PrnMatrix_BluetoothGalvonia(Nombre, DispositivoOrigen.SNR)
                        mDispositivos.Add(Clave, Resultado)
                    Else
                        Resultado = New HAL_PrnMatrix_BluetoothSOL(Nombre, DispositivoOrigen.SNR)
                        mDispositivos.Add(Clave, Resultado)
                    End If

                Case TipoDispositivo.AndroidPrinterMat
                    If DispositivoOrigen.Tipo = IdenticadorDispositivo.TipoDispositivo.Android Then
                        ' The key uses the MAT prefix plus the IP even for SUNMI names; reuse for
                        ' these is left to GestorAndroidPrinter.
                        Dim clave As String = AndroidMatCadena + DispositivoOrigen.IP
                        Resultado = dameGestorPrinter.GetImpresora(clave, DispositivoOrigen.IP)
                    End If
                Case TipoDispositivo.BMPDibalEtiq
                    ' Dibal bitmap printers are built anew on every call, not cached, and get the
                    ' constant rather than the requested name.
                    Resultado = New HAL_ImpresoraBMP_Dibal(BMPDibalEtiq)
                Case TipoDispositivo.BMPDibalTick
                    Resultado = New HAL_ImpresoraBMP_Dibal(BMPDibalTick)
            End Select
        End SyncLock

        Return Resultado

    End Function


    ''' <summary>
    ''' Created on first access; LiberarGestorPrinter calls Liberar but leaves the field set, so
    ''' later accesses return the same instance.
    ''' </summary>
    Public Shared ReadOnly Property dameGestorPrinter As GestorAndroidPrinter
        Get

            If HAL_SelectorPrnMatrix.gestorPrintAndroid Is Nothing Then
                HAL_SelectorPrnMatrix.gestorPrintAndroid = New GestorAndroidPrinter
            End If
            Return HAL_SelectorPrnMatrix.gestorPrintAndroid
        End Get
    End Property

    Public Shared Sub LiberarGestorPrinter()
        If HAL_SelectorPrnMatrix.gestorPrintAndroid IsNot Nothing Then
            HAL_SelectorPrnMatrix.gestorPrintAndroid.Liberar()
        End If
    End Sub

    ''' <summary>
    ''' Synchronous calls return the task's ResultadoOperacion. Asynchronous calls and a missing row
    ''' return 0 at once, so the caller gets no print result.
    ''' </summary>
    Public Shared Function Imprimir(ByVal drImpresora As DataRow, ByVal szString As StringBuilderImpresion, DispositivoOrigen As IdenticadorDispositivo, ByVal Asincrono As Boolean) As Integer
        If drImpresora Is Nothing Then Return 0

        If Asincrono = False Then
            Dim Tarea As New HAL_TareaImpresionMatrix(HAL_TareaImpresionMatrix.TipoTarea.SincroImprimir, drImpresora, szString, DispositivoOrigen)
            Return Tarea.ResultadoOperacion()
        Else
            Dim Tarea As New HAL_TareaImpresionMatrix(HAL_TareaImpresionMatrix.TipoTarea.AsincroImprimir, drImpresora, szString, DispositivoOrigen)
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Identifies the printer by name rather than by row and always runs asynchronously with no
    ''' result returned.
    ''' </summary>
    Public Shared Sub ImprimirSeguro(ByVal szPrinterName As String, ByVal szString As StringBuilderImpresion, DispositivoOrigen As IdenticadorDispositivo)

        Dim Tarea As New HAL_TareaImpresionMatrix(HAL_TareaImpresionMatrix.TipoTarea.AsincroImprimirSeguro, szPrinterName, szString, DispositivoOrigen)

    End Sub

    Public Shared Sub PurgarImpresora(ByVal szPrinterName As String, DispositivoOrigen As IdenticadorDispositivo)

        ' The task carries Nothing as text, since a purge prints nothing.
        Dim Tarea As New HAL_TareaImpresionMatrix(HAL_TareaImpresionMatrix.TipoTarea.AsincroPurgar, szPrinterName, Nothing, DispositivoOrigen)

    End Sub

End Class
