' Runs one print, guarded print or purge against a matrix printer on a worker thread started from
' the constructor. Synchronous tasks wait up to mTimeout for the worker; if it hasn't finished,
' they abort it and mark both the result and the printer with 666. Asynchronous tasks return at
' once and report non-zero results to GestorErroresAsincronos under the operation identifier.
' Every printer call goes through one shared lock, so jobs to all printers run one at a time, and
' the worker clearing mThread is what the waiting caller reads as completion.
Imports Perifericos.StringBuilderImpresion

Public Class HAL_TareaImpresionMatrix

  ''' <summary>
  ''' Each action comes in a blocking (Sincro) form and a fire-and-forget (Asincro) form.
  ''' zEjecutarTarea treats both forms alike; only zArrancarTarea and the error reporting tell them
  ''' apart.
  ''' </summary>
  Public Enum TipoTarea
    SincroImprimir
    SincroImprimirSeguro
    SincroPurgar
    AsincroImprimir
    AsincroImprimirSeguro
    AsincroPurgar
  End Enum

  Private mTarea As TipoTarea
  Private mszPrinterName As String
  Private mdrImpresora As DataRow
  Private mszString As StringBuilderImpresion
  Private mDispositivoOrigen As IdenticadorDispositivo

  ''' <summary>
  ''' Built from the time of day and the printer name. It is used only to label asynchronous errors.
  ''' </summary>
  Private mIdentificadorOperacion As String
  Private mResultadoOperacion As Integer

  Private mSoyAsincrona As Boolean
  'Thread que ejecuta una impresion asincrona
  Private mPrn As HAL_PrnMatrix
  Private mThread As Threading.Thread
  ''' <summary>
  ''' Number of milliseconds a synchronous task waits for its worker before aborting it.
  ''' </summary>
  Private mTimeout As Integer = 10000 'TimeOut por defecto 10seg.

  'Objeto de bloqueo. Compartido por todas las instancias de la clase para serializar todas las impresoras.
  Private Shared mObjetoBloqueoImpresion As New Object


  'Constructor que recibe el puerto de impresion
  Public Sub New(ByVal Tarea As TipoTarea, ByVal szPrinterName As String, ByVal szString As StringBuilderImpresion, ByVal DispositivoOrigen As IdenticadorDispositivo)
    ' With a null or empty name, no task starts and ResultadoOperacion stays 0.
    mTarea = Tarea
    mszPrinterName = szPrinterName
    mdrImpresora = Nothing
    mszString = szString
    mDispositivoOrigen = DispositivoOrigen

    If szPrinterName IsNot Nothing AndAlso szPrinterName <> "" Then
      'Identificador de la operación (debe ser unico para la fecha/hora actual)
      mIdentificadorOperacion = String.Format("{0}: {1}", DateTime.Now.ToLongTimeString, szPrinterName)

      zArrancarTarea()
    End If
  End Sub

  'Constructor que recibe un datatable con la impresora
  Public Sub New(ByVal Tarea As TipoTarea, ByVal drImpresora As DataRow, ByVal szString As StringBuilderImpresion, ByVal DispositivoOrigen As IdenticadorDispositivo)
    mTarea = Tarea
    mszPrinterName = Nothing
    mdrImpresora = drImpresora
    mszString = szString
    mDispositivoOrigen = DispositivoOrigen

    ' No task starts for a null row. The identifier takes the row's Asignacion column, which must
    ' convert to String.
    If drImpresora IsNot Nothing Then
      'Identificador de la operación (debe ser unico para la fecha/hora actual)
      mIdentificadorOperacion = String.Format("{0}: {1}", DateTime.Now.ToLongTimeString, CType(drImpresora("Asignacion"), String))

      zArrancarTarea()
    End If
  End Sub

  'Devuelve el resultado de la impresión. NOTA: Este campo solo es rellenado para tareas sincronas.
  Public Function ResultadoOperacion() As Integer
    Return mResultadoOperacion
  End Function


  Private Sub zArrancarTarea()

    Select Case mTarea

      'Tareas sincronas: bloquear hasta que finalice la tarea
      Case TipoTarea.SincroImprimir, TipoTarea.SincroImprimirSeguro, TipoTarea.SincroPurgar
        mSoyAsincrona = False

        mThread = New Threading.Thread(AddressOf zEjecutarTarea)
        mThread.Start()
        Try
          If mThread IsNot Nothing Then mThread.Join(mTimeout)

          ' The worker sets mThread to Nothing when it ends, so a remaining reference means it did
          ' not finish within the timeout.
          If mThread IsNot Nothing Then
            Try
              mThread.Abort()
              ' 666 is also stored on the printer, so later ImprimirSeguro tasks to it return 666
              ' without printing.
              mResultadoOperacion = 666
              If mPrn IsNot Nothing Then
                mPrn.UltimoErrorPrn = 666
              End If
            Catch ex As Exception
            End Try
          End If
        Catch ex As Exception
        End Try

        ' Releases the references whether the worker finished or was aborted.
        zLiberarReferencias()

        'Tareas asincronas: retornar al instante
      Case TipoTarea.AsincroImprimir, TipoTarea.AsincroImprimirSeguro, TipoTarea.AsincroPurgar
        ' Nothing waits here, so ResultadoOperacion tells the caller nothing; failures are
        ' reported through GestorErroresAsincronos instead.
        mSoyAsincrona = True

        mThread = New Threading.Thread(AddressOf zEjecutarTarea)
        mThread.Start()
    End Select

  End Sub

  Private Sub zEjecutarTarea()

    ' Starts at 0, so a purge, which sets no result, reports 0.
    mResultadoOperacion = 0

    Try
      Select Case mTarea
        Case TipoTarea.SincroImprimir, TipoTarea.AsincroImprimir
          zEjecutarTareaImprimir()
        Case TipoTarea.SincroImprimirSeguro, TipoTarea.AsincroImprimirSeguro
          zEjecutarTareaImprimirSeguro()
        Case TipoTarea.SincroPurgar, TipoTarea.AsincroPurgar
          zEjecutarTareaPurgar()
      End Select
    Catch ex As Exception
    End Try

    ' Clearing mThread here is the completion signal that zArrancarTarea checks after Join.
    zLiberarReferencias()
  End Sub

  Private Sub zEjecutarTareaImprimir()
    If mszPrinterName IsNot Nothing Then
      ' Picking the printer and printing both happen under the shared lock, so jobs to different
      ' printers never overlap.
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinterSerie(mszPrinterName, mDispositivoOrigen)
        ' Kept so that a synchronous timeout can mark this printer with error 666.
        mPrn = Printer
        mResultadoOperacion = Printer.Imprimir(mszString)
      End SyncLock
    Else
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinter(mdrImpresora, mDispositivoOrigen)
        mPrn = Printer
        mResultadoOperacion = Printer.Imprimir(mszString)
      End SyncLock
    End If

    ' Only asynchronous failures are reported here; a synchronous caller reads ResultadoOperacion
    ' instead.
    If mSoyAsincrona AndAlso mResultadoOperacion <> 0 Then
      GestorErroresAsincronos.AddError(mIdentificadorOperacion, mDispositivoOrigen)
    End If
  End Sub

  Private Sub zEjecutarTareaImprimirSeguro()
    If mszPrinterName IsNot Nothing Then
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinterSerie(mszPrinterName, mDispositivoOrigen)
        mPrn = Printer
        ' A printer with a stored error is sent nothing, and that error becomes the result. For
        ' example, after an earlier timeout the result is 666.
        If Printer.UltimoErrorPrn = 0 Then
          mResultadoOperacion = Printer.Imprimir(mszString)
        Else
          mResultadoOperacion = Printer.UltimoErrorPrn
        End If
      End SyncLock
    Else
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinter(mdrImpresora, mDispositivoOrigen)
        mPrn = Printer
        If Printer.UltimoErrorPrn = 0 Then
          mResultadoOperacion = Printer.Imprimir(mszString)
        Else
          mResultadoOperacion = Printer.UltimoErrorPrn
        End If
      End SyncLock
    End If

    If mSoyAsincrona AndAlso mResultadoOperacion <> 0 Then
      GestorErroresAsincronos.AddError(mIdentificadorOperacion, mDispositivoOrigen)
    End If

  End Sub

  Private Sub zEjecutarTareaPurgar()
    If mszPrinterName IsNot Nothing Then
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinterSerie(mszPrinterName, mDispositivoOrigen)
        ' Purging records no result, sets no mPrn and reports no asynchronous error, so a
        ' timed-out purge doesn't mark the printer.
        Printer.PurgarImpresora()
      End SyncLock
    Else
      SyncLock mObjetoBloqueoImpresion
        Dim Printer As HAL_PrnMatrix = HAL_SelectorPrnMatrix.DamePrinter(mdrImpresora, mDispositivoOrigen)
        Printer.PurgarImpresora()
      End SyncLock
    End If
  End Sub

  Private Sub zLiberarReferencias()
    ' Drops the text, printer and thread references, so a finished task keeps none of them alive.
    mszString = Nothing
    mszPrinterName = Nothing
    mdrImpresora = Nothing
    mDispositivoOrigen = Nothing
    mIdentificadorOperacion = Nothing
    mThread = Nothing
    mPrn = Nothing

  End Sub
End Class

''' <summary>
''' Describes where a print is sent: a device id, a destination kind, and key/value settings keyed
''' by InfoPrintKeys.
''' </summary>
Public Class PrinterObserverInfo

    Public ReadOnly Property IdDispositivo As String

    Public ReadOnly Property PrinterApiIdentifier As String = ""

    Public ReadOnly Property DestinoTipo As DestinoImpresion

    Public ReadOnly Property DataKV As IReadOnlyDictionary(Of InfoPrintKeys, String)

    Public Enum DestinoImpresion As Byte
        DispositivoAndroid = 0
        ApiImpresionHonei = 1
    End Enum

    Public Enum InfoPrintKeys As Byte
        ApiKey = 0
        PrinterTerminalId
        IsStagging
        PrintURL
    End Enum

    Public Sub New(idDispositivo As String, destinoTipo As DestinoImpresion, dataKV As Dictionary(Of InfoPrintKeys, String))
        _IdDispositivo = idDispositivo
        _PrinterApiIdentifier = PrinterApiIdentifier
        _DestinoTipo = destinoTipo
        ' The caller's dictionary is stored, not copied, so later changes to it show through
        ' DataKV.
        _DataKV = dataKV
    End Sub

    Public Sub New(idDispositivo As String)
        ' Nothing for this Byte enum gives its default 0, DispositivoAndroid, together with an
        ' empty settings dictionary.
        Me.New(idDispositivo, Nothing, New Dictionary(Of InfoPrintKeys, String))
    End Sub

End Class
