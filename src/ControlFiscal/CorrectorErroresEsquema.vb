''' <summary>
''' Procedimiento para corregir en masa los problemas de esquema
''' </summary>
Public Class CorrectorErroresEsquema

    ''' <summary>
    ''' Reply text that keeps an invoice in the list for another pass, matched by exact string
    ''' equality.
    ''' </summary>
    Private Shared sErrorPreviaConError As String = "ERROR: LA FACTURA PREVIA TAMBIÉN ES ERRÓNEA"



    Public Shared Function Corregir(BaseDatos As IControlFiscalBaseDatos, ListaConfig As ClsControlFiscal_ConfigLista, FechaInicial As Date) As Integer

        ' Loads, from FechaInicial through today, the records in AceptadoConErrores or Incorrecto
        ' state; CorregirFactura refuses the AceptadoConErrores ones on the first pass, so they
        ' are dropped there.
        Dim ListaErrores As List(Of IResultadoFirmaEntity) = BaseDatos.ResultadoFirmaGetLista("", FechaInicial, Date.Today, EnumeracionesFiscales.TipoEstadoFactura.AceptadoConErrores, EnumeracionesFiscales.TipoEstadoFactura.Incorrecto).ToList

        Return Corregir(BaseDatos, ListaConfig, ListaErrores)

    End Function


    ''' <summary>
    ''' Corrige el listado de facturas inválidas
    ''' </summary>
    Public Shared Function Corregir(BaseDatos As IControlFiscalBaseDatos, ListaConfig As ClsControlFiscal_ConfigLista, listaErrores As List(Of IResultadoFirmaEntity)) As Integer

        Dim ListaOrdenada As List(Of IResultadoFirmaEntity) = OrdenarResultadoFirma.OrdenarPorEncadenado(listaErrores)
        Dim Intentos As Integer = 0
        Dim MaximoIntentos As Integer = 5

        Dim contador As Integer
        Dim Errores As Integer = 0

        ' Invoices run in the order OrdenarPorEncadenado returns, with at most 5 passes; one
        ' rejected because its previous invoice was still wrong gets another try after that
        ' invoice's own attempt.
        While ListaOrdenada.Count > 0 AndAlso Intentos < MaximoIntentos
            Intentos += 1

            For Each Factura In ListaOrdenada.ToArray
                Dim RespuestaCorreccion As String = CorregirFactura(Factura, BaseDatos, ListaConfig)
                ' Every reply except the previous-invoice error removes the invoice, and only an
                ' empty reply is counted in the returned total.
                If RespuestaCorreccion = "" OrElse RespuestaCorreccion <> sErrorPreviaConError Then ListaOrdenada.Remove(Factura)
                If RespuestaCorreccion = "" Then Errores += 1
                contador += 1
                ' Every 500 attempts, counted across passes, forces a full collection, runs
                ' pending finalizers and collects again.
                If contador >= 500 Then
                    contador = 0
                    GC.Collect(GC.MaxGeneration, GCCollectionMode.Forced)
                    GC.WaitForPendingFinalizers()
                    GC.Collect(GC.MaxGeneration, GCCollectionMode.Forced)
                End If
            Next
        End While

        Return Errores

    End Function


    ''' <summary>
    ''' The checks run in order (state, readable document, processor, invoice data), and each one
    ''' returns early with its own text.
    ''' </summary>
    Private Shared Function CorregirFactura(RF As ControlFiscal.IResultadoFirmaEntity, BaseDatos As IControlFiscalBaseDatos, ListaConfig As ClsControlFiscal_ConfigLista) As String
        'obtengo la entidad con el documento fiscal nativo
        If RF.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.Incorrecto Then Return "ERROR: SOLO SE PUEDEN PROCESAR FACTURAS INCORRECTAS"
        Dim ObjetoFactura As (DocumentoFiscal As ControlFiscal.IDocumentoFiscalNativo, auxInfo As Object) = BaseDatos.ObtenerDocumentoFiscalNativo(RF)
        If ObjetoFactura.DocumentoFiscal Is Nothing Then Return "ERROR: NO SE HA PODIDO LEER LA FACTURA A CORREGIR"

        'obtengo los datos específicos relativos al terminal en concreto
        Dim iTerminal As String = ObjetoFactura.DocumentoFiscal.TerminalDeFactura.ToString
        ' The terminal comes from the stored document, and both lookups fall back to terminal "0"
        ' when it has no configuration of its own.
        Dim InfoGlobal As ControlFiscal.InfoGlobalControlFiscal = ListaConfig.InfoGlobal(iTerminal)
        Dim ProcesadorFiscal As ControlFiscal.ProcesadorFiscal = ListaConfig.ProcesadorFiscal(iTerminal)
        If ProcesadorFiscal Is Nothing Then Return "ERROR: NO SE HA ENCONTRADO EL PROCESADOR FISCAL"

        'obtengo todos los datos de la factura
        Dim Factura As ControlFiscal.FacturaInfo = ObjetoFactura.DocumentoFiscal.ObtenerFacturaInfo(InfoGlobal, ObjetoFactura.auxInfo, False, True)
        If Factura Is Nothing OrElse Factura.ErrorInicializacion <> "" Then Return "ERROR: NO SE HA PODIDO OBTENER LA INFORMACIÓN DE LA FACTURA"

        ' The processor's reply is passed on unchanged, including the previous-invoice error that
        ' Corregir retries on.
        Dim CadenaAvisos As String = ProcesadorFiscal.CorregirFactura(RF, Factura, InfoGlobal.ConfigUsuario)

        If CadenaAvisos <> "" Then Return CadenaAvisos

        Return ""

    End Function

End Class
