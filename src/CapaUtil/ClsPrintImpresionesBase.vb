' Lays out printable sections into documents made of pages. A ClsImpresionSeccionResuelta holds a
' height and design elements placed relative to its own top. Composing hands out shifted copies of
' those elements, with any '#PAG' text filled in with the page number, so the stored section does
' not move. Each compositor first receives resolved sections through AddSeccionResuelta, in print
' order, and then ComponerDocumentos stacks copies of them into a ClsDocumentosImprimibles. The
' sheet compositor groups sections by kind and paginates them with a repeated header and a footer
' at the bottom of the sheet, while the continuous compositor stacks everything in one run and
' closes it with a small grey end mark.
Imports System.Drawing.Printing

Public Class ClsImpresionSeccionResuelta
    ''' <summary>
    ''' Height in the same units as element bounds; later sections are offset by it, and it changes
    ''' only through the constructors, Clear, AnyadirSeccion and TruncarAltura.
    ''' </summary>
    Public ReadOnly Property Altura As Integer
    Private Property Elementos As List(Of ElementoDisenyo)
    Public Sub New(Altura As Integer, elementos As List(Of ElementoDisenyo))
        ' The caller's list is kept as the same object, so Clear and AnyadirSeccion also change
        ' that list.
        Me.Elementos = elementos
        Me._Altura = Altura
    End Sub
    Public Sub New()
        Me.New(0, New List(Of ElementoDisenyo))
    End Sub
    Public Sub Clear()
        _Altura = 0
        Elementos.Clear()
    End Sub
    ''' <summary>
    ''' Returns fresh copies moved down by offsetY, then fills each element whose trimmed associated
    ''' key is '#PAG' with numpagina, formatted with that element's own format.
    ''' </summary>
    Public Function GenerarSeccionParaDocumento(offsetY As Integer, numpagina As Integer) As List(Of ElementoDisenyo)
        Dim nuevaLista = GenerarSeccionConOffsetY(offsetY)

        ' // Procesar textos asociados al paginador y registro
        For Each elemPag In nuevaLista.Where(Function(unElem) unElem.zKeyCampoAsociado IsNot Nothing AndAlso unElem.zKeyCampoAsociado.Length > 0 AndAlso unElem.zKeyCampoAsociado.Trim = "#PAG")
            Dim formato = elemPag.zFormatoTextoAsociado
            ' The result is both a validity flag and a length cap: -1 blanks the text, and any
            ' other value cuts the formatted number. With format ':000' and a cap of 3, the string
            ' becomes '{0:000}', so page 7 prints '007' and page 1234 prints '1234' cut to '123'.
            Dim largofmnt = Formateador.CaracteresFormato(formato)
            If largofmnt = -1 Then
                elemPag.zTexto = ""
            Else
                formato = "{0" & formato & "}"
                Dim strTT = String.Format(formato, numpagina).Trim
                If largofmnt < strTT.Length Then strTT = strTT.Substring(0, largofmnt)
                elemPag.zTexto = strTT.Trim
            End If
        Next


        Return nuevaLista
    End Function
    ''' <summary>
    ''' Each element is copied through the ElementoDisenyo constructor, so offsets and page text
    ''' never touch the stored elements.
    ''' </summary>
    Private Function GenerarSeccionConOffsetY(offsetY As Integer) As List(Of ElementoDisenyo)
        Dim nuevaLista As New List(Of ElementoDisenyo)

        For Each unElem As zIImpresionElementos In Elementos
            Dim nuevoElem As New ElementoDisenyo(unElem)
            ' zBordes is a Rectangle, a value type, so Offset only changes the local copy and must
            ' be written back; without the assignment the copy would stay at its original
            ' position.
            Dim bordes = nuevoElem.zBordes
            bordes.Offset(0, offsetY)
            nuevoElem.zBordes = bordes

            nuevaLista.Add(nuevoElem)
        Next

        Return nuevaLista
    End Function
    ''' <summary>
    ''' Appends another section below this one. With Altura 100 and a 40-high section, its element
    ''' at y 5 lands at y 105 and Altura becomes 140; the added section itself is left unchanged.
    ''' </summary>
    Public Sub AnyadirSeccion(seccionAAnyadir As ClsImpresionSeccionResuelta)
        Elementos.AddRange(seccionAAnyadir.GenerarSeccionConOffsetY(Altura))
        _Altura += seccionAAnyadir.Altura
    End Sub
    ''' <summary>
    ''' Only shrinks: a value equal to or above Altura does nothing. Elements that reach past the
    ''' new bottom are clipped in place, and ones that start below it get height 0, never a negative
    ''' height. With nuevaAltura 50, an element at top 40 and height 30 becomes height 10, and one
    ''' at top 60 becomes height 0.
    ''' </summary>
    Public Sub TruncarAltura(nuevaAltura As Integer)
        If Not nuevaAltura >= Altura Then
            For Each uinElem As zIImpresionElementos In Elementos
                Dim bordes = uinElem.zBordes
                If bordes.Bottom > nuevaAltura Then
                    bordes.Height = Math.Max(0, nuevaAltura - bordes.Top)
                    uinElem.zBordes = bordes
                End If
            Next

            _Altura = nuevaAltura
        End If
    End Sub
End Class

Public Class CompositorPapelFolio
    Implements ICompositorDocumentos

    ''' <summary>
    ''' Resolved sections grouped by kind, each list in call order, which is the order in which they
    ''' are concatenated or printed.
    ''' </summary>
    Private ReadOnly DicSecciones As Dictionary(Of zClsImpresion.EnumTipoSeccionResuelta, List(Of ClsImpresionSeccionResuelta))

    Private ReadOnly PapelDisenyo As PapelesDefinidos.Papel
    ''' <summary>
    ''' Maps the numeric type of a design row to a kind; types 5 and 6 both mean body lines, and 0
    ''' means delivery matrix.
    ''' </summary>
    Private ReadOnly DicSeccionXTipo As New Dictionary(Of Integer, zClsImpresion.EnumTipoSeccionResuelta)
    ''' <summary>
    ''' Kind given to rows whose type is not mapped. It starts as header and then follows the last
    ''' mapped row, so an unmapped section joins the group before it.
    ''' </summary>
    Private TipoUltimaSeccionInsertada As zClsImpresion.EnumTipoSeccionResuelta = zClsImpresion.EnumTipoSeccionResuelta.Cabecera

    Sub New(papel As PapelesDefinidos.Papel)
        PapelDisenyo = papel
        DicSecciones = New Dictionary(Of zClsImpresion.EnumTipoSeccionResuelta, List(Of ClsImpresionSeccionResuelta))
        DicSeccionXTipo.Add(2, zClsImpresion.EnumTipoSeccionResuelta.Pie)
        DicSeccionXTipo.Add(3, zClsImpresion.EnumTipoSeccionResuelta.Cabecera)
        DicSeccionXTipo.Add(5, zClsImpresion.EnumTipoSeccionResuelta.Lineas)
        DicSeccionXTipo.Add(6, zClsImpresion.EnumTipoSeccionResuelta.Lineas)
        DicSeccionXTipo.Add(0, zClsImpresion.EnumTipoSeccionResuelta.MatrizDeEntrega)
    End Sub

    Public Sub AddSeccionResuelta(seccionresuelta As ClsImpresionSeccionResuelta, secc As zDsConfiguracionDisenyo.SeccionRow) Implements ICompositorDocumentos.AddSeccionResuelta
        Dim Tipo As zClsImpresion.EnumTipoSeccionResuelta
        If DicSeccionXTipo.ContainsKey(secc.Tipo) Then
            Tipo = DicSeccionXTipo(secc.Tipo)
            TipoUltimaSeccionInsertada = Tipo
        Else
            Tipo = TipoUltimaSeccionInsertada
        End If

        ' // Si va como detalles y es hijo de cabecera es un pie
        If Tipo = zClsImpresion.EnumTipoSeccionResuelta.Lineas AndAlso secc.SeccionParent = 21 Then
            Tipo = zClsImpresion.EnumTipoSeccionResuelta.Pie
        End If


        ' The first section of a kind creates its list, and later ones are appended.
        If Not DicSecciones.ContainsKey(Tipo) Then DicSecciones.Add(Tipo, New List(Of ClsImpresionSeccionResuelta) From {seccionresuelta}) Else DicSecciones(Tipo).Add(seccionresuelta)
    End Sub

    ''' <summary>
    ''' Builds one paginated document, then one single-page document for each delivery-matrix
    ''' section. All header sections are joined into one header repeated at the top of every page,
    ''' and all footer sections into one footer placed once, on the last page.
    ''' </summary>
    Function ComponerDocumentos(Copias As Integer, copiasMatrizEntrega As Integer) As ClsDocumentosImprimibles Implements ICompositorDocumentos.ComponerDocumentos
        Dim documentosImprimibles As New ClsDocumentosImprimibles()

        documentosImprimibles.EstablecerCopiasDocumentoActual(Copias)

        ' // Definir las secciones a usar
        ' // Cabecera y pie son únicas para cada papel
        Dim Cabeceras = If(DicSecciones.ContainsKey(zClsImpresion.EnumTipoSeccionResuelta.Cabecera), DicSecciones.Item(zClsImpresion.EnumTipoSeccionResuelta.Cabecera), Nothing)
        ' With no header sections this stays empty with height 0, so body lines start at the top
        ' of the page.
        Dim CabeceraAUsar As New ClsImpresionSeccionResuelta()
        If Cabeceras IsNot Nothing Then
            ' Definición de Cabecera
            ' Componemos la cabecera de la página concatenando todas las secciones definidas de Tipo CABECERA
            For Each noodo In Cabeceras
                CabeceraAUsar.AnyadirSeccion(noodo)
            Next
        End If

        Dim Pies = If(DicSecciones.ContainsKey(zClsImpresion.EnumTipoSeccionResuelta.Pie), DicSecciones.Item(zClsImpresion.EnumTipoSeccionResuelta.Pie), Nothing)
        Dim PieAUsar As New ClsImpresionSeccionResuelta()
        If Pies IsNot Nothing Then
            For Each noodo In Pies
                PieAUsar.AnyadirSeccion(noodo)
            Next
        End If
        Dim NumeroPaginaAcomponer = 1
        ' Sheet height in the units of section heights, taken from the paper's millimetre size.
        Dim heightHoja = ConvierteMMAPixels(PapelDisenyo.TamanyoEnMM.Height)
        documentosImprimibles.NuevaPagina()
        documentosImprimibles.AnyadirListaElementos(CabeceraAUsar.GenerarSeccionParaDocumento(0, NumeroPaginaAcomponer))

        Dim alturaAOcupar As Integer = CabeceraAUsar.Altura
        If DicSecciones.ContainsKey(zClsImpresion.EnumTipoSeccionResuelta.Lineas) Then
            Dim BodyLines = DicSecciones.Item(zClsImpresion.EnumTipoSeccionResuelta.Lineas)
            Dim alturaHueco As Integer
            ' With RespetarAlturaPie, body lines may use only the space above the footer;
            ' otherwise they may run to the bottom of the sheet.
            If PapelDisenyo.RespetarAlturaPie Then
                alturaHueco = heightHoja - PieAUsar.Altura
            Else
                alturaHueco = heightHoja
            End If
            For Each lineaBody In BodyLines
                If alturaAOcupar + lineaBody.Altura >= alturaHueco Then
                    NumeroPaginaAcomponer += 1
                    documentosImprimibles.NuevaPagina()
                    documentosImprimibles.AnyadirListaElementos(CabeceraAUsar.GenerarSeccionParaDocumento(0, NumeroPaginaAcomponer))
                    alturaAOcupar = CabeceraAUsar.Altura
                End If
                documentosImprimibles.AnyadirListaElementos(lineaBody.GenerarSeccionParaDocumento(alturaAOcupar, NumeroPaginaAcomponer))
                alturaAOcupar += lineaBody.Altura
            Next
        End If
        ' The footer always sits at the sheet bottom. It moves to a new page, with the header,
        ' when the used height plus the footer reaches the full sheet height, whatever
        ' RespetarAlturaPie says; in the example above, 500 + 100 < 1100 keeps it on page 2 at
        ' 1000.
        If PieAUsar.Altura > 0 Then
            If alturaAOcupar + PieAUsar.Altura >= heightHoja Then
                NumeroPaginaAcomponer += 1
                documentosImprimibles.NuevaPagina()
                documentosImprimibles.AnyadirListaElementos(CabeceraAUsar.GenerarSeccionParaDocumento(0, NumeroPaginaAcomponer))
            End If
            documentosImprimibles.AnyadirListaElementos(PieAUsar.GenerarSeccionParaDocumento(heightHoja - PieAUsar.Altura, NumeroPaginaAcomponer))
        End If


        ' // Matriz de entrega , 1 pág por nota y copia , -->> NODAMOS COPIA EN COMPOSICION
        If DicSecciones.ContainsKey(zClsImpresion.EnumTipoSeccionResuelta.MatrizDeEntrega) Then
            ' Each matrix section becomes its own document with copiasMatrizEntrega copies, always
            ' numbered as page 1.
            For Each mat In DicSecciones.Item(zClsImpresion.EnumTipoSeccionResuelta.MatrizDeEntrega)
                documentosImprimibles.NuevoDocumento(copiasMatrizEntrega)
                ' // Matriz de entrega , 1 sólo pág
                documentosImprimibles.AnyadirListaElementos(mat.GenerarSeccionParaDocumento(0, 1))
            Next
        End If

        Return documentosImprimibles
    End Function
End Class
Public Class CompositorPapelContinuo
    Implements ICompositorDocumentos


    ''' <summary>
    ''' Every section whose type is not 0, in call order, stacked with no page breaks.
    ''' </summary>
    Private lSecciones As New List(Of ClsImpresionSeccionResuelta)
    Private lSeccionesMAtrizEntrega As New List(Of ClsImpresionSeccionResuelta)

    Public Sub AddSeccionResuelta(seccionresuelta As ClsImpresionSeccionResuelta, secc As zDsConfiguracionDisenyo.SeccionRow) Implements ICompositorDocumentos.AddSeccionResuelta

        ' // Tratamiento especial de las matrices de entrega
        If secc.Tipo = 0 Then
            lSeccionesMAtrizEntrega.Add(seccionresuelta)
        Else
            lSecciones.Add(seccionresuelta)

        End If

    End Sub
    ''' <summary>
    ''' Adds a section one unit high holding the grey 2x2 end mark to seccionResuelta;
    ''' offsetvertical is measured inside that small section, which then sits below the existing
    ''' content. With Altura 300 and offsetvertical 0, the mark lands at y 300 and Altura becomes
    ''' 301.
    ''' </summary>
    Public Sub AgregarFinDeDocumento(seccionResuelta As ClsImpresionSeccionResuelta, offsetvertical As Integer)
        Dim unaLista As New List(Of ElementoDisenyo)
        unaLista.Add(New ElementoDisenyo With {
                         .zTipoDeControl = TipoElemento.LINEA,
                        .zBordes = New Rectangle(0, offsetvertical, 2, 2),
                            .zColorFondo = Color.LightGray})

        Dim seccionFinDocumento = New ClsImpresionSeccionResuelta(1, unaLista)

        seccionResuelta.AnyadirSeccion(seccionFinDocumento)

    End Sub
    ''' <summary>
    ''' Continuous paper has no pages: each section gets page number 0, so any '#PAG' text shows 0
    ''' in its format, and each section starts where the previous one ended.
    ''' </summary>
    Public Function ComponerDocumentos(Copias As Integer, copiasMatrizEntrega As Integer) As ClsDocumentosImprimibles Implements ICompositorDocumentos.ComponerDocumentos
        Dim lDocumentos As New ClsDocumentosImprimibles

        lDocumentos.Borrar()

        lDocumentos.EstablecerCopiasDocumentoActual(Copias)


        ' // Formulario Pricipal
        Dim alturaAcumulada As Integer = 0
        For Each SeccionResuelta In lSecciones
            lDocumentos.AnyadirListaElementos(SeccionResuelta.GenerarSeccionParaDocumento(alturaAcumulada, 0))
            alturaAcumulada += SeccionResuelta.Altura
        Next

        ' // Final Documento
        If lSecciones.Count > 0 Then
            ' End mark directly under the last section, added only when there is at least one
            ' section.
            lDocumentos.AnyadirElemento(New ElementoDisenyo With {
                            .zTipoDeControl = TipoElemento.LINEA,
                           .zBordes = New Rectangle(0, alturaAcumulada, 2, 2),
                             .zColorFondo = Color.LightGray})
        End If

        ' // Matriz de entrega , 1 pág por nota y copia , -->> PASO copia a la composición
        If lSeccionesMAtrizEntrega.Count > 0 Then
            ' Matrix sections restart at height 0 in a separate document with their own copy
            ' count, and end with the same grey mark.
            alturaAcumulada = 0
            lDocumentos.NuevoDocumento(copiasMatrizEntrega)
            For Each SeccionResuelta In lSeccionesMAtrizEntrega
                lDocumentos.AnyadirListaElementos(SeccionResuelta.GenerarSeccionParaDocumento(alturaAcumulada, 0))
                alturaAcumulada += SeccionResuelta.Altura
            Next
            lDocumentos.AnyadirElemento(New ElementoDisenyo With {
                            .zTipoDeControl = TipoElemento.LINEA,
                           .zBordes = New Rectangle(0, alturaAcumulada, 2, 2),
                             .zColorFondo = Color.LightGray})
        End If

        Return lDocumentos
    End Function

End Class
