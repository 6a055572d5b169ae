' Collects drawable elements into pages and pages into documents, each document with its own copy
' count, and then feeds them to a zIImpresor one page at a time. Callers build content with
' NuevoDocumento, NuevaPagina and AnyadirElemento, which always write to the page selected by
' mIndexDocumentoActual and mIndexPaginaActual. Imprimir hands over the printer, then asks it to
' print every non-empty document once per copy. The printer in turn raises ImprimirUnaPagina,
' which is handled here by drawing the current page and moving the page index forward. Both
' indices are shared state, so building and printing must not overlap on the same instance.
Option Explicit On

Imports CapaUtil.zModImpresionDeclaracions
Imports System.Drawing

Public Class ClsDocumentosImprimibles
        Enum enumUnidadesEnDocumento
            Puntos = 0
            Lineas = 1
        End Enum
        ''' <summary>
        ''' A page is an ordered list of elements, and they are drawn in the order they were added,
        ''' so later elements paint over earlier ones.
        ''' </summary>
        Class ClsPaginaImprimible
            Private mElementos As New List(Of zIImpresionElementos)
            Public Sub New()
            End Sub
            Public Sub AnyadirElemento(ByVal Elemento As zIImpresionElementos)
                mElementos.Add(Elemento)
            End Sub
            Private Sub AnyadirElemento(ByVal BordeEnPagina As System.Drawing.Rectangle, ByVal Elemento As zIImpresionElementos)
                AnyadirElemento(Elemento, BordeEnPagina, "")
            End Sub
            ''' <summary>
            ''' Wraps a raw element in an ElementoDisenyo that carries the given bounds and text,
            ''' and stores that wrapper rather than the original element.
            ''' </summary>
            Private Sub AnyadirElemento(ByVal Elemento As zIImpresionElementos, ByVal BordeenPagina As System.Drawing.Rectangle, ByVal TextoAimprimir As String)
                Dim ImpresionElementoLocal As New ElementoDisenyo(Elemento)
                ImpresionElementoLocal.zBordes = BordeenPagina
                ImpresionElementoLocal.zTexto = TextoAimprimir

                AnyadirElemento(ImpresionElementoLocal)
            End Sub

            Public ReadOnly Property Elementos() As List(Of zIImpresionElementos)
                Get
                    Return mElementos
                End Get
            End Property
        End Class

    Public Sub New()
        Me.New(enumUnidadesEnDocumento.Puntos)
    End Sub
    ''' <summary>
    ''' The field initializer has already put one empty document in mDocumentos; here it gets its
    ''' first blank page and a copy count of 1, so PaginaActual is valid from construction on.
    ''' </summary>
    Public Sub New(ByVal UnidadReferenciaImpresion As enumUnidadesEnDocumento)
        mDocumentos(0).Add(New ClsPaginaImprimible)
        ' Copy counts are keyed by the page-list object itself, and List does not override
        ' equality, so lookups match by reference.
        mCopiasXDocumento = New Dictionary(Of List(Of ClsPaginaImprimible), Integer) From {{mDocumentos(0), 1}}
        mIndexPaginaActual = 0
        _UnidadReferenciaImpresion = UnidadReferenciaImpresion
        mUnidades = UnidadReferenciaImpresion
    End Sub
    Public ReadOnly Property Unidades() As enumUnidadesEnDocumento
        Get
            Return mUnidades
        End Get
    End Property

    ''' <summary>
    ''' With no printer set there is no error to report, so these return False and an empty string.
    ''' </summary>
    Public ReadOnly Property ErrorExistente() As Boolean
        Get
            If mImpresor IsNot Nothing Then
                Return mImpresor.ErrorExistente
            Else
                Return False
            End If
        End Get
    End Property
    Public ReadOnly Property ErrorCadena() As String
        Get
            If mImpresor IsNot Nothing Then
                Return mImpresor.ErrorCadena
            Else
                Return ""
            End If
        End Get
    End Property
    ''' <summary>
    ''' Starts a document with NumCopias copies, and values below 1 become 1. If the current page is
    ''' empty and is the only page of its document, that document is reused and only its copy count
    ''' changes. If the empty page follows other pages, it is dropped first so no blank trailing
    ''' page is left behind.
    ''' </summary>
    Public Sub NuevoDocumento(ByVal NumCopias As Integer)
        If PaginaActual.Elementos.Count = 0 Then
            If DocumentoActual.Count = 1 Then
                EstablecerCopiasDocumentoActual(NumCopias)
                Exit Sub
            Else
                DocumentoActual.Remove(PaginaActual)
            End If
        End If
        mDocumentos.Add(New List(Of ClsPaginaImprimible))
        mIndexDocumentoActual = mDocumentos.Count - 1
        DocumentoActual.Add(New ClsPaginaImprimible)
        mCopiasXDocumento.Add(DocumentoActual, Math.Max(1, NumCopias))
        mIndexPaginaActual = 0
    End Sub
    Public Sub EstablecerCopiasDocumentoActual(ByVal Copias As Integer)
        mCopiasXDocumento(DocumentoActual) = Math.Max(1, Copias)
    End Sub
    ''' <summary>
    ''' Does nothing while the current page has no elements, so repeated calls never stack up blank
    ''' pages.
    ''' </summary>
    Public Sub NuevaPagina()
        If PaginaActual.Elementos.Count = 0 Then Exit Sub
        DocumentoActual.Add(New ClsPaginaImprimible())
        mIndexPaginaActual = DocumentoActual.Count - 1
    End Sub
    Private Sub AnyadirPagina(ByVal PaginaAAnyadir As ClsPaginaImprimible)
        DocumentoActual.Add(PaginaAAnyadir)
        mIndexPaginaActual = mDocumentos.Count - 1
    End Sub
    Public ReadOnly Property PaginaActual() As ClsPaginaImprimible
        Get
            Return DocumentoActual(mIndexPaginaActual)
        End Get
    End Property

    Public Sub AnyadirElemento(ByVal e As ElementoDisenyo)
        PaginaActual.AnyadirElemento(e)
    End Sub

    Public Sub AnyadirListaElementos(ByVal ListElementos As List(Of ElementoDisenyo))
        For Each ElementoAimprimir As ElementoDisenyo In ListElementos
            PaginaActual.AnyadirElemento(ElementoAimprimir)
        Next
    End Sub


    Private ReadOnly Property DocumentoActual() As List(Of ClsPaginaImprimible)
        Get
            Return mDocumentos(mIndexDocumentoActual)
        End Get
    End Property
    Private Sub PaginaSiguiente()
        mIndexPaginaActual += 1
    End Sub

    
    ''' <summary>
    ''' True when every page of the current document is empty, including when the document has no
    ''' pages at all.
    ''' </summary>
    Private ReadOnly Property DocVacio() As Boolean
        Get
            For Each pag As ClsPaginaImprimible In DocumentoActual
                If pag.Elementos.Count > 0 Then Return False
            Next
            Return True
        End Get
    End Property

    Private ReadOnly mUnidades As enumUnidadesEnDocumento
    Dim mIndexPaginaActual As Integer = 0
    Private ReadOnly mDocumentos As New List(Of List(Of ClsPaginaImprimible)) From
                               {New List(Of ClsPaginaImprimible)}

    Private mIndexDocumentoActual As Integer = 0
    Private ReadOnly mCopiasXDocumento As Dictionary(Of List(Of ClsPaginaImprimible), Integer)

    Private WithEvents mImpresor As zIImpresor

    Public ReadOnly Property UnidadReferenciaImpresion() As enumUnidadesEnDocumento
    ''' <summary>
    ''' Walks backwards so that RemoveAt does not shift the indices still to be visited.
    ''' </summary>
    Private Sub QuitarPaginasEnBlanco()
        For indice As Integer = DocumentoActual.Count - 1 To 0 Step -1
            If DocumentoActual(indice).Elementos.Count = 0 Then DocumentoActual.RemoveAt(indice)
        Next

    End Sub
    ''' <summary>
    ''' Gives the paper height needed on continuous paper: the lowest element bottom on any page of
    ''' the current document, taken as a maximum across pages rather than a sum. For example,
    ''' elements at Y=10 Height=20 and Y=50 Height=5 give 55.
    ''' </summary>
    Public Function ObtenerAlturaPaginaContinua() As Integer
        Dim Altura As Integer = 0
        Dim AlturaPagina As Integer

        For Each pag As ClsPaginaImprimible In DocumentoActual
            AlturaPagina = 0
            For Each el As zIImpresionElementos In pag.Elementos
                AlturaPagina = Math.Max(el.zBordes.Y + el.zBordes.Height, AlturaPagina)
            Next
            Altura = Math.Max(AlturaPagina, Altura)
        Next
        ObtenerAlturaPaginaContinua = Altura
    End Function
    ''' <summary>
    ''' First resets both indices to the first document and page. If that document is not empty, it
    ''' also strips its blank pages and, on continuous paper, sizes the paper to fit it.
    ''' </summary>
    Public Sub EstablecerImpresor(ByVal impresor As zIImpresor)
        mImpresor = impresor
        mIndexDocumentoActual = 0
        mIndexPaginaActual = 0
        If DocVacio = True Then Return

        QuitarPaginasEnBlanco()
        If impresor.EsPapelContinuo Then
            impresor.EstablecerAlturaDocumento(ObtenerAlturaPaginaContinua)
        End If
    End Sub
    Dim mSoyAsincrono As Boolean
    Dim mDispositivoOrigenID As String
    ''' <summary>
    ''' A synchronous print runs on the calling thread. An asynchronous one starts a new thread
    ''' running zImprimirInterno and returns at once, and its error is reported later through
    ''' GestorErroresAsincronos under DispositivoOrigenID.
    ''' </summary>
    Public Sub Imprimir(ByVal impresor As zIImpresor, Optional ByVal PrnAsincrona As Boolean = False, Optional ByVal DispositivoOrigenID As String = "")
        If impresor Is Nothing Then Exit Sub

        EstablecerImpresor(impresor)
        mDispositivoOrigenID = DispositivoOrigenID
        If PrnAsincrona = False Then
            mSoyAsincrono = False
            zImprimirInterno()
        Else
            mSoyAsincrono = True
            Dim T As Threading.Thread = New System.Threading.Thread(AddressOf zImprimirInterno)
            T.Start()
        End If

    End Sub
    Private Sub zImprimirInterno()

        For indice As Integer = 0 To mDocumentos.Count - 1

            Dim iNumCopiasDoc As Integer

            mIndexDocumentoActual = indice

            ' Empty documents are skipped entirely, so their copy count is never used.
            If DocVacio() Then Continue For

            QuitarPaginasEnBlanco()

            ' The height is recomputed for each document, because each one can be a different
            ' length.
            If mImpresor.EsPapelContinuo Then
                mImpresor.EstablecerAlturaDocumento(ObtenerAlturaPaginaContinua())
            End If

            If mCopiasXDocumento.ContainsKey(DocumentoActual) Then
                iNumCopiasDoc = CInt(mCopiasXDocumento(DocumentoActual))
            Else
                iNumCopiasDoc = 1
            End If
            ' The page index is reset before every copy so each copy starts from page one. An
            ' error stops the remaining copies of this document, but the outer loop still goes on
            ' to the next document.
            For indicecopias As Integer = 1 To iNumCopiasDoc

                mIndexPaginaActual = 0
                mImpresor.ImprimirDocumento()
                If mImpresor.ErrorExistente Then Exit For
            Next

        Next
        ' Leaves the indices on the first document and page once printing ends.
        mIndexDocumentoActual = 0
        mIndexPaginaActual = 0
        ' Only asynchronous runs pass the last error to the error manager; synchronous callers
        ' read ErrorExistente and ErrorCadena themselves.
        If mSoyAsincrono AndAlso mImpresor.ErrorCadena.Length > 0 Then
            Perifericos.GestorErroresAsincronos.AddError(mImpresor.ErrorCadena, mDispositivoOrigenID)
        End If
    End Sub
    ''' <summary>
    ''' Handles each page request. It draws every element of the current page in order, then tells
    ''' the printer whether pages remain, and moves the index forward only in that case. With three
    ''' pages, the calls at index 0 and 1 set HayMasPaginas to True and advance, while the call at
    ''' index 2 sets it to False and leaves the index at 2.
    ''' </summary>
    Private Sub Impresor_ImprimirPagina() Handles mImpresor.ImprimirUnaPagina
        'Imprimir una pagina
        For Each ElementoAImprimir As zIImpresionElementos In PaginaActual.Elementos
            mImpresor.ImprimirElemento(ElementoAImprimir)
        Next
        mImpresor.HayMasPaginas = (mIndexPaginaActual < DocumentoActual.Count - 1)
        If mImpresor.HayMasPaginas Then
            PaginaSiguiente()
        End If
    End Sub

    ''' <summary>
    ''' Empties every page and document, then rebuilds the same starting state the constructor
    ''' creates: one document with one blank page and one copy. The new list is added before
    ''' mDocumentos(0) is read.
    ''' </summary>
    Public Sub Borrar()
        For Each l As List(Of ClsPaginaImprimible) In mDocumentos
            For Each pag As ClsPaginaImprimible In l
                pag.Elementos.Clear()
            Next
            l.Clear()
        Next
        mDocumentos.Clear()
        mCopiasXDocumento.Clear()

        mDocumentos.Add(New List(Of ClsPaginaImprimible))
        mIndexDocumentoActual = 0
        mDocumentos(0).Add(New ClsPaginaImprimible)
        mCopiasXDocumento.Add(mDocumentos(0), 1)
        mIndexPaginaActual = 0
    End Sub

    ''' <summary>
    ''' Raised when the printer starts a job, so every print pass begins from the first page.
    ''' </summary>
    Private Sub Impresor_InicializarImpresion() Handles mImpresor.InicializarImpresion
        mIndexPaginaActual = 0
    End Sub

End Class
