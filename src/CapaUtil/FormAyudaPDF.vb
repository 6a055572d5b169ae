Imports Syncfusion.Pdf.Interactive
Imports Syncfusion.Pdf.Parsing
Imports Syncfusion.Windows.Forms.PdfViewer
Imports Traducs.Traducs

Public Class FormAyudaPDF
    ' Documento a mostrar
    Dim DocPDF As PdfLoadedDocument
    Dim _diccionarioDeNumerosDePaginaPorPaginas As Dictionary(Of Syncfusion.Pdf.PdfPageBase, Integer)
    Dim _PalabraClaveInicial As String = ""
    Dim _NodoPalabraClaveInicial As TreeNode
    Dim _documentoCargado As Boolean = False
    Dim _seleccionManual As Boolean = False ' Para usar al cambiar el contenido seleccionado.
    Dim _nombreDocu As String = ""
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.Text = Traduc(7888)

    End Sub

    ''' <summary>
    ''' Muestra un documento de ayuda en PDF
    ''' </summary>
    ''' <param name="documentoDeAyuda">Path y nombre del documento PDF a mostrar como ayuda</param>
    ''' <param name="palabraClaveInicial">Este debe ser una palabra clave de las definidas en el documento PDF</param>
    Public Sub Mostrar(documentoDeAyuda As String, PalabraClaveInicial As String)

        ' A missing file returns silently; the dialog never opens and the caller gets no error.
        If (Not My.Computer.FileSystem.FileExists(documentoDeAyuda)) Then
            Exit Sub
        Else
            _nombreDocu = documentoDeAyuda
            _PalabraClaveInicial = PalabraClaveInicial

            ' This blocks until the dialog closes. The document is loaded later, in Shown.
            Me.ShowDialog()

        End If

    End Sub

    Private Sub FormAyudaPDF_Shown(sender As Object, e As EventArgs) _
        Handles Me.Shown

        ' Documento
        DocPDF = New PdfLoadedDocument(_nombreDocu)

        ' Devolver Lista de numeros de página según la página
        _diccionarioDeNumerosDePaginaPorPaginas = New Dictionary(Of Syncfusion.Pdf.PdfPageBase, Integer)
        ' Each page maps to its 1-based number, so the first page gives 1. This saves searching
        ' the page list for every bookmark.
        For indice As Integer = 0 To DocPDF.Pages.Count - 1
            ' El diccionario lo hace muy rápido
            _diccionarioDeNumerosDePaginaPorPaginas.Add(DocPDF.Pages(indice), indice + 1)
        Next


        ' Contenido PDF
        '
        _fillNodes(treeView1.Nodes, DocPDF.Bookmarks, _diccionarioDeNumerosDePaginaPorPaginas)
        ' The tree built above takes the place of the viewer's own bookmark pane.
        pdfViewerControl1.IsBookmarkEnabled = False
        pdfViewerControl1.ToolbarSettings.OpenButton.IsVisible = False
        pdfViewerControl1.ToolbarSettings.SaveButton.IsVisible = False

        ' Cargar PDF
        pdfViewerControl1.Load(DocPDF)

    End Sub

    Private Sub _fillNodes(nodes As TreeNodeCollection, ListaBookmarks As PdfBookmarkBase, _diccionarioDeNumerosDePaginaPorPaginas As Dictionary(Of Syncfusion.Pdf.PdfPageBase, Integer))

        ' Each bookmark is also the collection of its children, so the recursion below walks the
        ' whole outline.
        For Each bookmarkBase As PdfBookmarkBase In ListaBookmarks

            Dim bookmark As PdfBookmark = DirectCast(bookmarkBase, PdfBookmark)

            ' Recuperar número de página anotado en los nodos, 
            '   porque tardan mucho porque hay que ir buscándolo 
            '   en la colección de páginas.
            Dim numPagina As Integer = 0
            If bookmark.Destination IsNot Nothing AndAlso bookmark.Destination.Page IsNot Nothing Then
                _diccionarioDeNumerosDePaginaPorPaginas.TryGetValue(bookmark.Destination.Page, numPagina)
            End If
            Dim titulo As String = bookmark.Title
            ' The page number goes before the first underscore. AfterSelect splits on that
            ' underscore, so titles may contain underscores but the number must come first. For
            ' page 12, "Intro" gives "12_Intro".
            Dim claveNodo As String = String.Format("{0}_{1}", numPagina, titulo)

            Console.WriteLine(String.Format("""{0}""", titulo))

            Dim nodoActual As TreeNode = nodes.Add(claveNodo, titulo)

            ' The match is exact. If several titles match, the last one visited is kept.
            If titulo = _PalabraClaveInicial Then
                _NodoPalabraClaveInicial = nodoActual
            End If

            ' Recursivamente
            _fillNodes(nodoActual.Nodes(), bookmarkBase, _diccionarioDeNumerosDePaginaPorPaginas)

        Next

    End Sub

    Private Sub pdfViewerControl1_DocumentLoaded(sender As Object, args As EventArgs) Handles pdfViewerControl1.DocumentLoaded

        ' Setting SelectedNode raises AfterSelect, which moves the viewer to that page. That is
        ' why it waits until the document is loaded.
        If _NodoPalabraClaveInicial IsNot Nothing Then
            _NodoPalabraClaveInicial.EnsureVisible()
            treeView1.SelectedNode = _NodoPalabraClaveInicial
            treeView1.Focus()
        End If

        _documentoCargado = True

    End Sub

    ' Al clicar sobre el elemento del árbol
    Private Sub treeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles treeView1.AfterSelect

        Dim nodoSeleccionado As TreeNode = e.Node
        Dim claveNodo As String = e.Node.Name

        Try
            Dim posGuion As Integer = claveNodo.IndexOf("_"c)
            Dim numPag As String = claveNodo.Substring(0, posGuion)
            ' A key that cannot be parsed is ignored and the current page stays shown.
            pdfViewerControl1.GoToPageAtIndex(CInt(numPag))

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FormAyudaPDF_Closed(sender As Object, e As EventArgs) _
        Handles Me.Closed

        ' DocPDF is only created in Shown.
        If Me.DocPDF IsNot Nothing Then
            Me.DocPDF.Dispose()
        End If
        Me.pdfViewerControl1.Dispose()

    End Sub

End Class
