' Turns a design (sections, their elements and display conditions) plus a DataSet into composed
' printable documents. GenerarDocumentosImprimibles calls ResolverDocumento, which walks the
' master row and its child rows through the data relations. Each row is matched to the sections
' whose TablaBase names its table, and every section is filled by ResolverCamposSeccion and handed
' to a continuous-paper or page compositor. Around that walk it prepares the footer sections 1 and
' 21 for fiscal-control data and adds default fiscal sections, the footer and the delivery-matrix
' sections in a fixed order. Per-document state (the once-only header list, the section copy with
' rebuilt parents, the restored section 1 elements) is reset at the start of each
' ResolverDocumento call, so calls for different documents must not overlap.
Imports CapaUtil.zModImpresionDeclaracions
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Traducs
Imports Perifericos

Public Class ClsImpresionDocumentResolver

    ''' <summary>
    ''' Codes already printed in the current document: codSeccion values of sections whose header
    ''' (code 60 or above) must appear once, plus -3 as the marker for the weighing-line header.
    ''' Cleared at the start of each ResolverDocumento.
    ''' </summary>
    Private ReadOnly ListCabecerasUnicasImprimidas As List(Of Integer)

    ''' <summary>
    ''' Private copy of the design's section table, with null link columns set to 0 and TablaBase
    ''' normalised in the constructor; used for lookups and is never re-parented.
    ''' </summary>
    Private ReadOnly SeccionesImpresion As New zDsConfiguracionDisenyo.SeccionDataTable
    ''' <summary>
    ''' Element lists keyed by section code. Each list is a new list built in the constructor, so
    ''' reordering or inserting here leaves the design's own lists untouched, though the element
    ''' objects themselves are shared.
    ''' </summary>
    Private ReadOnly mElementos As New Dictionary(Of Integer, List(Of zIImpresionElementos))
    ''' <summary>
    ''' Section 1 elements as designed; restored into mElementos before each document's VF preparation.
    ''' </summary>
    Private ReadOnly mElementosSeccionVF As List(Of zIImpresionElementos)
    Private ReadOnly OpCLP As zClsImpresion.OpcionesCLP = Nothing
    Private ReadOnly PapelDisenyo As zModImpresionDeclaracions.PapelesDefinidos.Papel

    Private ReadOnly DsCondiciones As DsDisenyoCondiciones = Nothing

    ''' <summary>
    ''' True when the design paper has height 0; selects CompositorPapelContinuo and enables the
    ''' default fiscal sections.
    ''' </summary>
    Private ReadOnly EsPapelContinuo As Boolean

    ''' <summary>
    ''' True when any Tipo 0 section has a positive height; only then are the delivery-matrix
    ''' sections resolved at the end of each document.
    ''' </summary>
    Private ReadOnly HayMatrizDeEntregaEnElDisenyo As Boolean

    Private HayInfoControlFiscal As Boolean

    ''' <summary>
    ''' Per-document copy of SeccionesImpresion whose SeccionParent values are filled in by
    ''' ResolverDtSeccionesRecursiva; ResolverSeccionRecursiva reads parents from here.
    ''' </summary>
    Private SeccionesEnDocumento As New zDsConfiguracionDisenyo.SeccionDataTable

    Public Sub New(ByVal DiseñodeImpresion As zClsImpresion)
        ListCabecerasUnicasImprimidas = New List(Of Integer)
        OpCLP = DiseñodeImpresion.OpCLP

        ' Copies each list so the per-document moves and inserts in PrepararImpresionTBAI and
        ' PrepararImpresionVF work on this resolver's lists only.
        For Each kv As KeyValuePair(Of Integer, List(Of zIImpresionElementos)) In DiseñodeImpresion.ListaElementos()
            mElementos.Add(kv.Key, New List(Of zIImpresionElementos)(kv.Value))
        Next
        ' Snapshot of section 1 taken before any document is resolved; PrepararImpresionVF
        ' restores it so VF elements inserted for one document do not pile up in the next.
        If mElementos.ContainsKey(1) Then
            mElementosSeccionVF = New List(Of zIImpresionElementos)(mElementos(1))
        End If

        PapelDisenyo = DiseñodeImpresion.PapelDisenyo
        ' A paper height of 0 is the design's mark for continuous paper; every later continuous
        ' check reads AlturaPapel = 0 the same way.
        EsPapelContinuo = DiseñodeImpresion.PapelDisenyo.AlturaPapel = 0
        DsCondiciones = DiseñodeImpresion.DsCondiciones
        ' Copied so the normalisation below does not modify the design's own table.
        SeccionesImpresion = DiseñodeImpresion.SeccionesDisenyo.Copy()

        ' Null link columns become 0 so the numeric comparisons later (>= 50, >= 60, = 0) and the
        ' Select filters on SeccionParent never meet DBNull.
        For Each secc As zDsConfiguracionDisenyo.SeccionRow In SeccionesImpresion
            If secc.IsSeccionCabeceraNull Then
                secc.SeccionCabecera = 0
            End If
            If secc.IsSeccionPieNull Then
                secc.SeccionPie = 0
            End If
            If secc.IsSeccionParentNull Then
                secc.SeccionParent = 0
            End If
            If secc.IsSeccionCamposAsociadosNull Then
                secc.SeccionCamposAsociados = 0
            End If
            ' Lower-cased and trimmed because every Select filter builds its TablaBase value with
            ' ToLower.Trim on the DataTable name; without this, mixed-case design values would
            ' match nothing.
            secc.TablaBase = secc.TablaBase.ToLower.Trim
        Next

        HayMatrizDeEntregaEnElDisenyo = SeccionesImpresion.Select("Tipo = 0 AND AlturaMM > 0").Length > 0
    End Sub

#Region "Toda esta region es para compatibilidad al cambio de estructura de secciones en impresion"

    ''' <summary>
    ''' Builds the full output for one section and one row as a stack of up to three parts: optional
    ''' header section, the body, and optional footer section. Each part is resolved against the
    ''' same row and appended in that order.
    ''' </summary>
    Private Function ResolverSeccionCompleta(ByVal SeccionPrincipal As zDsConfiguracionDisenyo.SeccionRow, ByVal dr As DataRow) As ClsImpresionSeccionResuelta

        Dim oSeccion As New ClsImpresionSeccionResuelta

        ' Header codes of 60 and above print once per document per main section, keyed by the main
        ' section's codSeccion. Example: a line section with header 62 shows the header above its
        ' first line only. Codes from 50 to 59 repeat above every row, and lower codes add no
        ' header.
        If SeccionPrincipal.SeccionCabecera >= 60 Then
            If Me.ListCabecerasUnicasImprimidas.Contains(SeccionPrincipal.codSeccion) = False Then
                oSeccion.AnyadirSeccion(ResolverCamposSeccion(SeccionPrincipal.SeccionCabecera, dr))
                ListCabecerasUnicasImprimidas.Add(SeccionPrincipal.codSeccion)
            End If
        ElseIf SeccionPrincipal.SeccionCabecera >= 50 Then
            oSeccion.AnyadirSeccion(ResolverCamposSeccion(SeccionPrincipal.SeccionCabecera, dr))
        End If

        ' In metrological mode, Tipo 5 sections that are not children of section 21 ignore their
        ' design and use the fixed layout of ResolverCamposLineaBalanzaPC.
        If OpCLP.EsMetrologico AndAlso SeccionPrincipal.Tipo = 5 AndAlso SeccionPrincipal.SeccionParent <> 21 Then
            oSeccion.AnyadirSeccion(ResolverCamposLineaBalanzaPC(dr))
        Else
            oSeccion.AnyadirSeccion(ResolverCamposSeccion(SeccionPrincipal, dr))
        End If

        ' Only footer codes of 50 and above are resolved; 0, the default set in the constructor,
        ' adds nothing.
        If SeccionPrincipal.SeccionPie >= 50 Then
            oSeccion.AnyadirSeccion(ResolverCamposSeccion(SeccionPrincipal.SeccionPie, dr))
        End If

        Return oSeccion

    End Function

    ''' <summary>
    ''' Builds one compositor for the document whose rows are in pTablaMaster. The order matters:
    ''' per-document state is reset, the fiscal preparations rewrite sections 1 and 21 before
    ''' anything reads them, parents are rebuilt before the recursive walk uses them, and the
    ''' footer, TBAI section and delivery matrix follow the body.
    ''' </summary>
    Private Function ResolverDocumento(ByVal pdsDatos As DataSet, ByVal pTablaMaster As DataTable) As ICompositorDocumentos

        ' Reset so once-only headers and the weighing header print again in this document.
        Me.ListCabecerasUnicasImprimidas.Clear()

        Dim oCompositor As ICompositorDocumentos

        If EsPapelContinuo Then
            oCompositor = New CompositorPapelContinuo
        Else
            oCompositor = New CompositorPapelFolio(Me.PapelDisenyo)
        End If

        ' With no master rows, an empty compositor of the right paper type is returned and no
        ' section is resolved.
        If pTablaMaster.Rows.Count = 0 Then
            Return oCompositor
        End If
        ' Re-fetched by name from pdsDatos so the master row belongs to the DataSet whose
        ' relations and extra tables are used below.
        pTablaMaster = pdsDatos.Tables(pTablaMaster.TableName)

        'BUSCAMOS EN LA RELACION ENTRE LA SECCIÓN CABECERA DE TABLA DEVPPY CABEC O FACTCLI CABEC

        Dim SeccCabecera As zDsConfiguracionDisenyo.SeccionRow = SeccionesImpresion.Select(String.Format("Tipo <50 AND TablaBase = '{0}'", pTablaMaster.TableName.Trim().ToLower()), "codSeccion")(0)

        ' Fresh copy per document, so parents assigned while walking this document's data never
        ' leak into the next one.
        Me.SeccionesEnDocumento = Me.SeccionesImpresion.Copy()  'Se crean nuevas relaciones que no se van a guardar.

        ' Only the first master row is used; it is the root of the walk and the source of fiscal
        ' data.
        Dim dr As DataRow = pTablaMaster.Rows(0)

        Me.HayInfoControlFiscal = pTablaMaster.Columns.Contains("ControlFiscalQR") AndAlso pTablaMaster.Rows(0).Item("ControlFiscalQR").ToString.Length > 0

#Region "Tema TBAI"

        ' Must run before any resolution of section 21, because it reorders that section's
        ' elements and returns whether the default TBAI section is needed.
        Dim hayTBAI As Boolean = PrepararImpresionTBAI(pTablaMaster)

#End Region

        ' True only for continuous paper when the row has ControlFiscalQR,
        ' ControlFiscalIdentificativo is empty and section 1 exists without a #VeriFactu element.
        ' The default VF block is then added before any body section.
        If PrepararImpresionVF(pTablaMaster) Then
            Dim ocSeccionVF As ClsImpresionSeccionResuelta = ResolverSeccionControlVFDefecto(dr)
            Dim SeccionPieVF As zDsConfiguracionDisenyo.SeccionRow = SeccionesImpresion.FindBycodSeccion(1)
            ' A height of 0 would mean nothing to draw, so such a section is never handed to the
            ' compositor.
            If ocSeccionVF.Altura > 0 Then
                oCompositor.AddSeccionResuelta(ocSeccionVF, SeccionPieVF)
            End If
        End If

        ' Fills SeccionParent in SeccionesEnDocumento for sections designed without a parent;
        ' ResolverSeccionRecursiva on the next line depends on these links.
        Me.ResolverDtSeccionesRecursiva(SeccCabecera, dr)

        Me.ResolverSeccionRecursiva(SeccCabecera, dr, oCompositor)

        ' Section 21 and its children go after the whole body walk, so they follow all line
        ' sections.
        Me.ResolverPieDeDocumento(dr, oCompositor)


        ' The default TBAI block goes after the designed footer, so on continuous paper it prints
        ' below it.
        If hayTBAI = True Then
            Dim ocSeccionResuelta As ClsImpresionSeccionResuelta = ResolverSeccionTBAIDefecto(dr)
            Dim SeccionPieTBAI As zDsConfiguracionDisenyo.SeccionRow = SeccionesImpresion.FindBycodSeccion(21)
            If ocSeccionResuelta.Altura > 0 Then
                oCompositor.AddSeccionResuelta(ocSeccionResuelta, SeccionPieTBAI)
            End If
        End If

        'Matriz de entrega, secciones que siempre se mostraran cuando el papel sea continuo,
        '  o boletin, ticket etc. En el caso papel no continuo, aparecen al final sólo
        'para los copias adicionales dictadas en OpcionesCLP.CopiasMatrizEntrega

        If Me.HayMatrizDeEntregaEnElDisenyo Then
            ' Delivery-matrix sections are resolved with the first master row, like the footer.
            ResolverMatrizDeEntregaDeDocumento(pTablaMaster.Rows(0), oCompositor)

        End If

        'HASTA AQUI SE HAN AÑADIDO TODAS LAS SECCIONES DEL DOCUMENTO.

        Return oCompositor
    End Function

    ''' <summary>
    ''' Prepares section 21 for TBAI data and reports whether the default TBAI section must be added
    ''' instead. TBAI applies only when the row has both ControlFiscalQR and
    ''' ControlFiscalIdentificativo and section 21 has elements.
    ''' </summary>
    Private Function PrepararImpresionTBAI(pTablaMaster As DataTable) As Boolean

        Dim hayInfoControlFiscal As Boolean = pTablaMaster.Columns.Contains("ControlFiscalQR") AndAlso pTablaMaster.Rows(0).Item("ControlFiscalQR").ToString.Length > 0
        Dim hayInfoControlFiscalIdentificativos As Boolean = pTablaMaster.Columns.Contains("ControlFiscalIdentificativo") AndAlso pTablaMaster.Rows(0).Item("ControlFiscalIdentificativo").ToString.Length > 0
        Dim hayTBAI As Boolean = hayInfoControlFiscal AndAlso hayInfoControlFiscalIdentificativos


        'Tema TBAI
        'Si hay info fiscal y hay control fiscal TBAI
        'Si esta parametrizado el objeto imagen en el diseño de impresión
        Dim iCodSeccionPieTBAI As Integer = 21
        If hayTBAI = False OrElse Me.mElementos.ContainsKey(iCodSeccionPieTBAI) = False Then
            Return False
        End If

        ' Same list object as mElementos(21), so the moves below change the elements that section
        ' 21 will resolve for this and later documents.
        Dim oListaElemDisenyoOriginales = Me.mElementos(iCodSeccionPieTBAI)
        ' The design element bound to ControlFiscalQR marks where the TBAI code goes; without it
        ' the design cannot show TBAI data.
        Dim ObjControlTBAI As zIImpresionElementos = oListaElemDisenyoOriginales.Find(Function(x As zIImpresionElementos) x.zKeyCampoAsociado = "ControlFiscalQR")

        'Buscamos el código de barras para incluir el TBAI
        If ObjControlTBAI Is Nothing Then
            'Sin objeto en el diseño, en papel continuo se usa la sección por defecto
            Return Me.PapelDisenyo.AlturaPapel = 0
        End If


        'Movemos los subobjetos al inicio de sección
        Dim ObjControlTBAIDetalle As zIImpresionElementos = oListaElemDisenyoOriginales.Find(Function(x As zIImpresionElementos) x.zKeyCampoAsociado = "ControlFiscalIdentificativo")
        ' Each identifier element found is moved to index 0. After the three moves and the move of
        ' the code element, the list starts with code, identifier 2, identifier 1, identifier.
        ' ResolverCamposSeccion reverses the list, so these are processed last.
        If ObjControlTBAIDetalle IsNot Nothing Then
            Me.mElementos(21).Remove(ObjControlTBAIDetalle)
            Me.mElementos(21).Insert(0, ObjControlTBAIDetalle)
        End If

        Dim ObjControlTBAIDetalle1 As zIImpresionElementos = oListaElemDisenyoOriginales.Find(Function(x As zIImpresionElementos) x.zKeyCampoAsociado = "ControlFiscalIdentificativo1")
        If ObjControlTBAIDetalle1 IsNot Nothing Then
            Me.mElementos(21).Remove(ObjControlTBAIDetalle1)
            Me.mElementos(21).Insert(0, ObjControlTBAIDetalle1)
        End If

        Dim ObjControlTBAIDetalle2 As zIImpresionElementos = oListaElemDisenyoOriginales.Find(Function(x As zIImpresionElementos) x.zKeyCampoAsociado = "ControlFiscalIdentificativo2")
        If ObjControlTBAIDetalle2 IsNot Nothing Then
            Me.mElementos(21).Remove(ObjControlTBAIDetalle2)
            Me.mElementos(21).Insert(0, ObjControlTBAIDetalle2)
        End If

        ' No plain identifier element and not both split elements: the design is treated as
        ' lacking the identifier, and the default section is used only on continuous paper.
        If ObjControlTBAIDetalle Is Nothing Then
            If ObjControlTBAIDetalle1 Is Nothing OrElse
               ObjControlTBAIDetalle2 Is Nothing Then
                'Sin subobjetos en el diseño, en papel continuo se usa la sección por defecto
                Return Me.PapelDisenyo.AlturaPapel = 0
            End If
        End If

        'Movemos el objeto del código al inicio de sección
        Me.mElementos(iCodSeccionPieTBAI).Remove(ObjControlTBAI)
        ' A fully transparent background (alpha 0) is replaced with white before the code element
        ' moves to the front.
        If ObjControlTBAI.zColorFondo.A = 0 Then
            ObjControlTBAI.zColorFondo = System.Drawing.Color.White
        End If
        Me.mElementos(iCodSeccionPieTBAI).Insert(0, ObjControlTBAI)
        ' The design holds all TBAI elements, so no default section is added.
        Return False

    End Function

    ''' <summary>
    ''' Prepares section 1 for VF data and reports whether the default VF section must be added. It
    ''' returns False at once when ControlFiscalIdentificativo has data, since that row takes the
    ''' TBAI path.
    ''' </summary>
    Private Function PrepararImpresionVF(pTablaMaster As DataTable) As Boolean
        Dim dr As DataRow = pTablaMaster.Rows(0)
        ' Restore section 1 from the snapshot before any early return, so a previous document's VF
        ' elements never remain.
        If mElementosSeccionVF IsNot Nothing Then
            Me.mElementos(1) = New List(Of zIImpresionElementos)(mElementosSeccionVF)
        End If

        Dim hayInfoControlFiscal As Boolean = pTablaMaster.Columns.Contains("ControlFiscalQR") AndAlso dr.Item("ControlFiscalQR").ToString.Length > 0
        Dim hayInfoControlFiscalIdentificativo As Boolean = pTablaMaster.Columns.Contains("ControlFiscalIdentificativo") AndAlso dr.Item("ControlFiscalIdentificativo").ToString.Length > 0
        ' True when the first split identifier is empty and the second has data. It selects
        ' whether the VERI*FACTU literal is drawn; the literal is drawn when this is False.
        Dim hayInfoControlFiscalIdentificativo2 As Boolean = pTablaMaster.Columns.Contains("ControlFiscalIdentificativo1") AndAlso
                                                               pTablaMaster.Rows(0).Item("ControlFiscalIdentificativo1").ToString.Length = 0 AndAlso
                                                               pTablaMaster.Columns.Contains("ControlFiscalIdentificativo2") AndAlso
                                                               pTablaMaster.Rows(0).Item("ControlFiscalIdentificativo2").ToString.Length > 0

        If hayInfoControlFiscalIdentificativo Then
            Return False
        End If

        Dim iCodSeccionPieVF As Integer = 1
        If Me.mElementos.ContainsKey(iCodSeccionPieVF) = False Then
            Return False
        End If

        Dim oListaElemDisenyoOriginales = Me.mElementos(iCodSeccionPieVF)
        ' The #VeriFactu element is only a placeholder: its bounds give the area for the generated
        ' label, barcode and literal, and it is removed afterwards.
        Dim ObjControlVF As zIImpresionElementos = oListaElemDisenyoOriginales.Find(Function(x As zIImpresionElementos) x.zKeyCampoAsociado = "#VeriFactu")

        ' QR data but no placeholder: on continuous paper the default VF section is used, and on
        ' page paper nothing VF is printed.
        If hayInfoControlFiscal AndAlso ObjControlVF Is Nothing Then
            'Sin objeto en el diseño, en papel continuo se usa la sección por defecto
            Return Me.PapelDisenyo.AlturaPapel = 0
        End If

        'Constructor de objeto VF
        If hayInfoControlFiscal Then
            ' Inserts the generated elements at the front of section 1, laid out inside the
            ' placeholder's bounds.
            ResolverElementoVF(dr, ObjControlVF.zBordes, Me.mElementos(iCodSeccionPieVF), Not hayInfoControlFiscalIdentificativo2)
        End If
        ' The placeholder itself never prints; when there is no QR data it is removed and no VF
        ' elements are added.
        Me.mElementos(iCodSeccionPieVF).Remove(ObjControlVF)
        Return False
    End Function
    ''' <summary>
    ''' Anyade dtSecciones derivadas de un DataRow, a partir de relaciones externas.
    ''' Esta funcion es para dar compatibilidad de impresion con el cambio de estructura secciones
    ''' </summary>
    ''' <param name="SeccParent"></param>
    ''' <param name="d"></param>
    ''' <remarks></remarks>
    Private Sub ResolverDtSeccionesRecursiva(ByVal SeccParent As zDsConfiguracionDisenyo.SeccionRow, ByVal d As DataRow)
        ' Each child relation of the row's table is matched against data sections (Tipo below 50)
        ' whose TablaBase is the child table name.
        For Each dr As DataRelation In d.Table.ChildRelations
            Dim drs() As DataRow = Me.SeccionesImpresion.Select(String.Format("Tipo <50 AND TablaBase = '{0}'", dr.ChildTable.TableName.ToLower.Trim))
            For Each drSecc As zDsConfiguracionDisenyo.SeccionRow In drs
                Dim derivada As zDsConfiguracionDisenyo.SeccionRow
                ' Only sections designed without a parent receive one. The check reads the
                ' unchanged design table, while the assignment goes into the per-document copy. If
                ' one table is reached through several parents, the last assignment stays.
                If drSecc.SeccionParent = 0 Then        'Es compatibilidad con cambio de estructura
                    derivada = Me.SeccionesEnDocumento.FindBycodSeccion(drSecc.codSeccion)
                    If derivada IsNot Nothing Then
                        derivada.SeccionParent = SeccParent.codSeccion
                    End If
                End If
                ' Recurses for each child row with the matched section as parent, so grandchild
                ' tables get linked to it.
                For Each ddr As DataRow In d.GetChildRows(dr)
                    ResolverDtSeccionesRecursiva(drSecc, ddr)
                Next
            Next
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Adds every Tipo 0 section resolved against the master row. Unlike the other paths it does
    ''' not skip results with height 0, so the compositor receives them all.
    ''' </summary>
    Private Sub ResolverMatrizDeEntregaDeDocumento(ByVal d As DataRow, ByVal Composer As ICompositorDocumentos)
        For Each drMatriz As zDsConfiguracionDisenyo.SeccionRow In SeccionesImpresion.Select("Tipo=0")
            Dim poSeccionResuelta As ClsImpresionSeccionResuelta = ResolverSeccionCompleta(drMatriz, d)
            Composer.AddSeccionResuelta(poSeccionResuelta, drMatriz)
        Next
    End Sub

    ''' <summary>
    ''' Resolves section 21 and what hangs from it, using the master row. Parents here come from the
    ''' design table (SeccionParent = 21), not from the per-document copy, so only explicit design
    ''' links count.
    ''' </summary>
    Private Sub ResolverPieDeDocumento(ByVal d As DataRow, ByVal Composer As ICompositorDocumentos)
        Dim poSeccionPie As ClsImpresionSeccionResuelta
        ' A design without section 21 gets no footer and none of its child sections.
        Dim Secc As zDsConfiguracionDisenyo.SeccionRow = SeccionesImpresion.FindBycodSeccion(21)
        If Secc IsNot Nothing Then
            poSeccionPie = ResolverSeccionCompleta(Secc, d)
            If poSeccionPie.Altura > 0 Then
                Composer.AddSeccionResuelta(poSeccionPie, Secc)
            End If
            ' Child-table sections under 21 are walked recursively for each child row, with
            ' ResolverSeccionRecursiva, so their own children follow.
            For Each dr As DataRelation In d.Table.ChildRelations
                For Each SeccHijo As zDsConfiguracionDisenyo.SeccionRow In Me.SeccionesImpresion.Select(String.Format("SeccionParent = 21 AND TablaBase = '{0}'", dr.ChildTable.TableName.ToLower.Trim), "CodSeccion")
                    For Each dr2 In d.GetChildRows(dr)
                        ResolverSeccionRecursiva(SeccHijo, dr2, Composer)
                    Next
                Next
            Next

            'Al final añadimos las seccione lineas cuyo parent contenga pie ya impresa
            For Each SeccHijo As zDsConfiguracionDisenyo.SeccionRow In Me.SeccionesImpresion.Select("SeccionParent = 21 AND Tipo = 2", "CodSeccion")
                Dim Seccion As ClsImpresionSeccionResuelta = ResolverSeccionCompleta(SeccHijo, d)
                If Seccion.Altura > 0 Then
                    Composer.AddSeccionResuelta(Seccion, SeccHijo)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Resuelve los datos de un DataRow en la seccion pasada por parámetros,
    ''' y añade como subsección los dataRow anyadidos por las tablas relacionadas
    ''' </summary>
    ''' <param name="Secc">la sección a resolver</param>
    ''' <param name="d">el datarow</param>
    ''' <param name="ListaSecciones">lista de las secciones resueltas </param>
    ''' <remarks></remarks>
    Private Sub ResolverSeccionRecursiva(ByVal Secc As zDsConfiguracionDisenyo.SeccionRow, ByVal d As DataRow, ByVal ListaSecciones As ICompositorDocumentos)

        ' The section is added only when it has height; its children are walked either way, so an
        ' empty parent line can still show child lines.
        Dim Seccion As ClsImpresionSeccionResuelta = ResolverSeccionCompleta(Secc, d)
        If Seccion.Altura > 0 Then
            ListaSecciones.AddSeccionResuelta(Seccion, Secc)
        End If

        'Cuando se añade una seccion, se añaden interiormente las secciones ligadas a las tablas relacionadas con la del Datarow:
        For Each dr As DataRelation In d.Table.ChildRelations

            ' secciones con esa tabla base que tengan como PADRE la pasada por parametro
            For Each drSecc As zDsConfiguracionDisenyo.SeccionRow In Me.SeccionesEnDocumento.Select(String.Format("SeccionParent = {0} AND TablaBase = '{1}'", Secc.codSeccion, dr.ChildTable.TableName.ToLower.Trim))

                For Each ddr As DataRow In d.GetChildRows(dr)
                    ResolverSeccionRecursiva(drSecc, ddr, ListaSecciones)
                Next

            Next
        Next

    End Sub

    ''' <summary>
    ''' Overload for header and footer codes: a missing code or a section of height 0 gives an empty
    ''' result of height 0, which callers drop.
    ''' </summary>
    Private Function ResolverCamposSeccion(ByVal CodSeccion As Integer, ByVal dr As DataRow) As ClsImpresionSeccionResuelta
        Dim Seccion As zDsConfiguracionDisenyo.SeccionRow = SeccionesImpresion.FindBycodSeccion(CodSeccion)
        If Seccion Is Nothing OrElse
           Seccion.AlturaMM = 0 Then
            Return New ClsImpresionSeccionResuelta
        End If

        Return ResolverCamposSeccion(Seccion, dr)
    End Function
    ''' <summary>
    ''' Dado un datarow, resuelve todos los datos de la seccion. Es decir, asigna el dato correspondiente a a cada uno de los controles de la seccion, de acuerdo al DataRow. Únicamente se aplica a mElementos de la seccion, no a posoSubSecciones
    ''' </summary>
    ''' <param name="dr">el dataRow a partir del que se obtienen los datos</param>
    ''' <remarks></remarks>
    Private Function ResolverCamposSeccion(ByVal Seccion As zDsConfiguracionDisenyo.SeccionRow, ByVal dr As DataRow) As ClsImpresionSeccionResuelta

        ' Each design element is copied, filled from the row and its linked rows, and possibly
        ' grown. Returns the section height in pixels with the copies, or height 0 when every text
        ' and barcode element ended blank and the section does not print when empty.
        If Seccion Is Nothing OrElse
           Seccion.AlturaMM = 0 Then
            Return New ClsImpresionSeccionResuelta
        End If
        Dim esBlanco As Boolean = True

        ' Starting height is the design height converted to pixels; automatic multiline elements
        ' can only increase it.
        Dim Altura As Integer = zModImpresionDeclaracions.ConvierteMMAPixels(Seccion.AlturaMM)
        Dim ListaElementosSeccion As New List(Of zIImpresionElementos)
        If Me.mElementos.ContainsKey(Seccion.codSeccion) Then
            For Each elem As zIImpresionElementos In mElementos(Seccion.codSeccion)
                ' Working copies, so moving elements down while growing never touches the design
                ' lists.
                ListaElementosSeccion.Add(New ElementoDisenyo(elem))
            Next
            ' Reversed, so elements are processed from the last in the list to the first; the
            ' front-inserted fiscal elements are handled last.
            ListaElementosSeccion.Reverse()
        End If
        Dim CodTablaSeccion As String = dr.Table.TableName.Trim.ToUpper
        ' Maps each reachable table name in upper case to its row, walking parent relations from
        ' dr, so elements can read columns from parent tables.
        Dim dicDrsEnlazados As Dictionary(Of String, DataRow) = GenerarDicDatosEnlazables(dr)

        Dim poElemDisenyo As New List(Of ElementoDisenyo)

        For Each el As zIImpresionElementos In ListaElementosSeccion
            Dim oem As New ElementoDisenyo(el)
            If oem.zTipoDeControl = TipoElemento.TEXTO Or oem.zTipoDeControl = TipoElemento.CODIGO_BARRAS Then
                If oem.zTipoMultiline <> enumTipoMultiline.Rft Then
                    ' Conditions are applied to every text or barcode element except those whose
                    ' multiline type is Rft.
                    zClsImpresion.AplicarCondiciones(oem, Me.DsCondiciones, dr)
                End If

                'Si es un cod barras compuesto
                If oem.zTipoDeControl = TipoElemento.CODIGO_BARRAS AndAlso oem.zCodBarras.CodCompuesto > 0 Then
                    ' Compound barcodes take their text from the row of table
                    ' CodigoCompuestoCalculado whose Codigo matches, or an empty text when no row
                    ' matches. When that table is absent, the element keeps its design text.
                    Dim oDtCodCompTextos As DataTableCollection = dr.Table.DataSet.Tables
                    If oDtCodCompTextos.Contains("CodigoCompuestoCalculado") = True Then
                        Dim fila As DataRow() = oDtCodCompTextos("CodigoCompuestoCalculado").Select(String.Format("Codigo = {0} ", oem.zCodBarras.CodCompuesto))
                        If fila.Length > 0 Then
                            oem.zTexto = fila(0).Item("Descripcion")
                        Else
                            oem.zTexto = ""
                        End If
                    End If

                ElseIf Not String.IsNullOrEmpty(oem.zKeyCampoAsociado) Then

                    Dim Valor As String = ""
                    Try
                        Dim tablaParent As String = oem.zKeyTablaAsociada.Trim.ToUpper
                        ' An element bound to a table outside the current row's parent chain reads
                        ' the first row of that table in the DataSet, and that row is cached under
                        ' its name for the following elements.
                        If Not String.IsNullOrEmpty(tablaParent) _
                            AndAlso CodTablaSeccion <> tablaParent _
                            AndAlso dicDrsEnlazados.ContainsKey(tablaParent) = False Then
                            dicDrsEnlazados.Add(tablaParent, dr.Table.DataSet.Tables(tablaParent).Rows(0))
                        End If

                        ' Elements with no associated table read from the entry under the empty
                        ' key, which holds Nothing; a NullReferenceException raised while
                        ' formatting leaves Valor as an empty string.
                        Valor = (zModImpresionDeclaracions.Formateador.FormateaCampo(dicDrsEnlazados.Item(tablaParent), oem)).Trim
                    Catch ex As System.NullReferenceException
                        If Valor Is Nothing Then
                            Valor = ""
                        End If
                    End Try


                    ' With zero substitution on, any value that parses as a decimal equal to 0 is
                    ' blanked. Example: "0,00" or "0" becomes "", while "0,5" is kept.
                    If Me.OpCLP.SubstituirCerosXBlancos AndAlso _
                        Decimal.TryParse(Valor, 0) AndAlso _
                        Decimal.Parse(Valor) = 0 Then
                        Valor = ""
                    End If

                    ' For single-line text, the design text length acts as the maximum width.
                    ' Example: a design text "XXXXX" and the value "ABCDEFGH" give "ABCDE";
                    ' Numero_Documento is never cut.
                    If oem.zTipoDeControl = TipoElemento.TEXTO And oem.zTipoMultiline = enumTipoMultiline.NoMultiLine Then
                        'Para los controles de texto, el resto del texto debe acortarse a longitud texto
                        If Valor.Length <= oem.zTexto.Length Then
                            oem.zTexto = Valor
                        ElseIf oem.zKeyCampoAsociado = "Numero_Documento" Then
                            oem.zTexto = Valor
                        Else
                            oem.zTexto = Valor.Substring(0, oem.zTexto.Length)
                        End If

                    Else
                        'para el resto de controles, el texto debe ser igual a valor.
                        oem.zTexto = Valor

                        'enumTipoMultiline.MultiLineAutomatico
                        If oem.zTipoMultiline = enumTipoMultiline.MultiLineAutomatico Then

                            ' Text is measured inside the bounds minus the border width on each
                            ' side, and the border is added back after the height is computed.
                            Dim rect As RectangleF = oem.zBordes
                            If oem.zPenBorde.Width > 0 Then
                                rect.Inflate(-oem.zPenBorde.Width, -oem.zPenBorde.Width)
                            End If

                            Dim format As StringFormat = New StringFormat(StringFormatFlags.MeasureTrailingSpaces)
                            format.Trimming = StringTrimming.Word

                            Dim myC As New Control

                            Dim g As Graphics = myC.CreateGraphics
                            g.PageUnit = GraphicsUnit.Point
                            g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias

                            ' Width is converted from pixels to points (×3/4) and then reduced by
                            ' 0.96. Example: 200 px gives 144 points. The height of 10000 lets the
                            ' measurement count all lines.
                            Dim sizeImpresion As New SizeF(rect.Width * 3.0F / 4.0F * 0.96, 10000)

                            Dim cChars, nLines As Integer
                            g.MeasureString(oem.zTexto, oem.zFuente, sizeImpresion, format, cChars, nLines)
                            g.Dispose()
                            myC.Dispose()
                            format.Dispose()
                            ' At least one line, so an empty value keeps a single line of height.
                            nLines = Math.Max(1, nLines)

                            ' Example: font height 15 and 3 lines give 45, plus the border on both
                            ' sides; with no border and a design height of 20 the element grows by
                            ' dif = 25.
                            rect.Height = oem.zFuente.Height * nLines
                            rect.Inflate(oem.zPenBorde.Width, oem.zPenBorde.Width)
                            oem.zBordes = New Rectangle(Math.Ceiling(rect.X), Math.Ceiling(rect.Y), Math.Ceiling(rect.Width), Math.Ceiling(rect.Height))

                            Dim dif As Integer = Math.Ceiling(rect.Height - el.zBordes.Height)
                            If dif > 0 Then
                                ' The limit is the original bottom of the growing element, read
                                ' from el because oem already has the new bounds.
                                Dim yLimit As Integer = el.zBordes.Bottom
                                ' hay que desplazar los elementos POR DEBAJO de el.zBordes.bottom.
                                For Each el2 In ListaElementosSeccion
                                    If el2.zBordes.Y > yLimit Then
                                        Dim r As Rectangle = el2.zBordes
                                        r.Offset(0, dif)
                                        el2.zBordes = r
                                    End If
                                Next
                                For Each el3 As ElementoDisenyo In poElemDisenyo
                                    If el3.zBordes.Y > yLimit Then
                                        Dim r3 As Rectangle = el3.zBordes
                                        r3.Offset(0, dif)
                                        el3.zBordes = r3
                                    End If
                                Next
                                ' The section grows by the same amount, so later sections on the
                                ' page start below the taller text.
                                Altura += dif
                            End If
                        End If

                    End If

                End If

                'Si todos los controles de tipo texto o c barras estan vacios , la seccion se marca como vacia
                If Not String.IsNullOrEmpty(oem.zTexto.Trim) Then
                    esBlanco = False
                End If
            End If

            'Cuando todas las lineas se dibujan con 0 de grosor, no se usan , se adelgazan al máximo
            If oem.zTipoDeControl = TipoElemento.LINEA Then
                Try
                    ' A pen width of 0 in GDI+ draws the thinnest line whatever the scaling, so
                    ' design lines print at a fixed thinness.
                    oem.zPenBorde.Width = 0.0F      'Damos un grosor de borde no-escalable.
                Catch ex As System.NullReferenceException
                    'Obviamos el error
                End Try

            End If

            poElemDisenyo.Add(oem)
        Next

        ' Blank sections that should not print come back with height 0 and no elements, so callers
        ' skip them.
        If esBlanco And Not Seccion.ImprimirSeccionVacia Then
            Return New ClsImpresionSeccionResuelta(0, New List(Of ElementoDisenyo))
        End If

        Return New ClsImpresionSeccionResuelta(Altura, poElemDisenyo)

    End Function

#Region "Funciones introducidas enmirar"
    ''' <summary>
    ''' Generates the VF block inside ParentBordes: a centred label, a square barcode of
    ''' ControlFiscalQR, and optionally the VERI*FACTU literal. The elements are inserted at the
    ''' front of lElemSeccion, and the Y just below the block is returned.
    ''' </summary>
    Private Function ResolverElementoVF(ByVal dr As DataRow, ByVal ParentBordes As Rectangle, ByVal lElemSeccion As List(Of zIImpresionElementos), ByVal imprimirLiteralVF As Boolean) As Integer
        ' The label height corresponds to 4 mm; the gap below the label is 1.2 times that, rounded
        ' down.
        Dim AltoLiteralVF As Integer = ConvierteMMAPixels(4)
        Dim fuente12Normal As New Font(FontFamily.GenericSansSerif, 9, FontStyle.Bold, GraphicsUnit.Point)

        Dim lel As New List(Of ElementoDisenyo)
        Dim poY As Integer = ParentBordes.Y

        lel.Add(New ElementoDisenyo With
                    {
                        .zTexto = "QR Tributario:",
                        .zFuente = fuente12Normal.Clone,
                        .zAlineacionTexto = enumAlineacionTexto.CENTRADO,
                        .zBordes = New Rectangle(ParentBordes.X, poY, ParentBordes.Width, AltoLiteralVF)
                        })
        poY += CInt(Math.Floor(AltoLiteralVF * 1.2))

        Dim controlFiscalIdentificativo As String = dr("ControlFiscalQR").ToString
        ' The barcode side is the parent width minus 4 mm, kept between 30 mm and 40 mm (all in
        ' pixels). A narrow parent still gets a 30 mm code that can overflow it, and a wide one
        ' stops at 40 mm.
        Dim LadoQRPx As Integer = Math.Min(Math.Max(ParentBordes.Width - ConvierteMMAPixels(4), ConvierteMMAPixels(30)), ConvierteMMAPixels(40))

        Dim pCB As New PropiedadesCodBarras
        pCB.Tipo = 86
        pCB.DigitoControlCalcular = False
        pCB.DigitoControlMostrar = False
        pCB.TextoMostrar = False
        pCB.Orientacion = 0
        pCB.TipoDatos2D = 2

        lel.Add(New ElementoDisenyo With
                    {
                        .zTexto = controlFiscalIdentificativo,
                        .zFuente = fuente12Normal.Clone,
                        .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                        .zBordes = New Rectangle(ParentBordes.X + (ParentBordes.Width - LadoQRPx) \ 2, poY, LadoQRPx, LadoQRPx),
                        .zTipoDeControl = TipoElemento.CODIGO_BARRAS,
                        .zCodBarras = pCB
                        })
        ' After the code comes half a label height of gap before the literal's position.
        poY += LadoQRPx + AltoLiteralVF \ 2

        If imprimirLiteralVF Then
            lel.Add(New ElementoDisenyo With
                {
                .zTexto = "VERI*FACTU",
                .zFuente = fuente12Normal.Clone,
                .zAlineacionTexto = enumAlineacionTexto.CENTRADO,
                .zBordes = New Rectangle(ParentBordes.X, poY, ParentBordes.Width, AltoLiteralVF)
                })
        End If
        ' Inserted as one block at index 0, keeping label, code, literal order inside it.
        lElemSeccion.InsertRange(0, lel)

        ' The literal's height is added even when the literal is not drawn, so the returned height
        ' is the same in both cases.
        poY += AltoLiteralVF
        Return poY
    End Function


    ''' <summary>
    ''' Default VF section for continuous paper. It lays out a fixed 36 mm wide block centred within
    ''' 90% of the paper width, starting at Y 0, and returns its height.
    ''' </summary>
    Private Function ResolverSeccionControlVFDefecto(ByVal dr As DataRow) As ClsImpresionSeccionResuelta
        Dim toAnchuraSeccion As Integer = ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel) * 0.9
        Dim poElementos As New List(Of zIImpresionElementos)

        Dim iAnchoFijoVF As Integer = ConvierteMMAPixels(36)
        ' Reads both split identifier columns when they exist in the master table.
        Dim imprimirLiteralVF As Boolean = dr.Table.Columns.Contains("ControlFiscalIdentificativo1") AndAlso _
            dr.Table.Columns.Contains("ControlFiscalIdentificativo2") AndAlso _
            dr("ControlFiscalIdentificativo1").ToString.Length = 0 AndAlso _
            dr("ControlFiscalIdentificativo2").ToString.Length > 0

        ' The literal is drawn unless the first split identifier is empty and the second has data,
        ' the same rule as in PrepararImpresionVF.
        Dim AltoVF As Integer = ResolverElementoVF(dr, New Rectangle((toAnchuraSeccion - iAnchoFijoVF) \ 2, 0, iAnchoFijoVF, ConvierteMMAPixels(46)), poElementos, Not imprimirLiteralVF)

        ' A margin of 10 pixels is added below the block.
        Dim AltoReal As Integer = AltoVF + 10


        ' The generated elements are copied into ElementoDisenyo objects for the resolved section.
        Return New ClsImpresionSeccionResuelta(AltoReal, (From el As zIImpresionElementos In poElementos Select New ElementoDisenyo(el)).ToList)
    End Function


    ''' <summary>
    ''' Resolucion de la seccion TBAI pie de doc
    ''' </summary>
    ''' <param name="dr">datarow</param>
    ''' <returns>epígrafes</returns>
    ''' <remarks></remarks>
    Private Function ResolverSeccionTBAIDefecto(ByVal dr As DataRow) As ClsImpresionSeccionResuelta
        Const MargenInferiorElemento As Integer = 4

        Dim Espaciado As Integer = ConvierteMMAPixels(MargenInferiorElemento)
        Dim poElementos As New List(Of ElementoDisenyo)
        ' Running Y of the next element. It starts at 1, while the first text row is still placed
        ' at 0.
        Dim contador As Integer = 1
        Dim fuente12Normal As New Font(FontFamily.GenericSansSerif, 9, FontStyle.Bold, GraphicsUnit.Point)
        Dim toAnchuraSeccion As Integer = ConvierteMMAPixels(Me.PapelDisenyo.AnchuraPapel) * 0.9


        Dim controlFiscalIdentificativo As String = dr("ControlFiscalIdentificativo").ToString
        If controlFiscalIdentificativo.Length > 0 Then
            ' Narrow papers split the identifier over the two split columns, which must exist in
            ' the row in that case.
            If Me.PapelDisenyo.AnchuraPapel >= 120 Then
                poElementos.Add(New ElementoDisenyo With
                    {
                    .zTexto = controlFiscalIdentificativo,
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.CENTRADO,
                    .zBordes = New Rectangle(0, 0, toAnchuraSeccion, Espaciado)
                    })
            Else
                Dim controlFiscalIdentificativo1 As String = dr("ControlFiscalIdentificativo1").ToString
                Dim controlFiscalIdentificativo2 As String = dr("ControlFiscalIdentificativo2").ToString

                poElementos.Add(New ElementoDisenyo With
                    {
                    .zTexto = controlFiscalIdentificativo1,
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.CENTRADO,
                    .zBordes = New Rectangle(0, 0, toAnchuraSeccion, Espaciado)
                    })

                contador += Espaciado
                poElementos.Add(New ElementoDisenyo With
                    {
                    .zTexto = controlFiscalIdentificativo2,
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.CENTRADO,
                    .zBordes = New Rectangle(0, contador, toAnchuraSeccion, Espaciado)
                    })
            End If

            ' Example on wide paper: Y becomes 1 + Espaciado, so the barcode starts one 4 mm row
            ' below the top. On narrow paper it becomes 1 + 2×Espaciado.
            contador += Espaciado
        End If

        Dim controlFiscalQR As String = dr("ControlFiscalQR").ToString
        Dim LadoQRpx As Integer = ConvierteMMAPixels(36)

        Dim pCB As New PropiedadesCodBarras
        pCB.Tipo = 86
        pCB.DigitoControlCalcular = False
        pCB.DigitoControlMostrar = False
        pCB.TextoMostrar = False
        pCB.Orientacion = 0
        pCB.TipoDatos2D = 2

        poElementos.Add(New ElementoDisenyo With
                    {
                        .zTexto = controlFiscalQR,
                        .zFuente = fuente12Normal.Clone,
                        .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                        .zBordes = New Rectangle((toAnchuraSeccion - LadoQRpx) \ 2, contador, LadoQRpx, LadoQRpx),
                        .zTipoDeControl = TipoElemento.CODIGO_BARRAS,
                        .zCodBarras = pCB
                        })

        'Ajustamos la  altura
        contador += LadoQRpx + 20
        If Me.PapelDisenyo.AlturaPapel = 0 Then
            contador += 40
        End If


        Return New ClsImpresionSeccionResuelta(contador + 40, poElementos)

    End Function

#End Region


    ''' <summary>
    ''' Fixed layout for a sale line in metrological mode. Left columns hold the marker, the
    ''' quantity and its unit; right columns hold price, price per unit and amount, aligned to the
    ''' paper width in pixels. The returned height is the final Y after the rows that were added.
    ''' </summary>
    Private Function ResolverCamposLineaBalanzaPC(ByVal dr As DataRow) As ClsImpresionSeccionResuelta
        Const AlturaTextoPx As Integer = 16
        Dim MargenInferiorElemento As Integer = ConvierteMMAPixels(4)
        Const MargenIzquierdoElemento As Integer = 0
        Dim MargenDerechoElemento As Integer = ConvierteMMAPixels(PapelDisenyo.AnchuraPapel)
        Dim posX As Integer = MargenIzquierdoElemento
        Dim poY As Integer = 4

        Dim fuente12Normal As New Font(FontFamily.GenericSansSerif, 9, FontStyle.Bold, GraphicsUnit.Point)
        Dim poElementos As New List(Of ElementoDisenyo)
        ' The column header and its rule are printed only for the first such line of the document,
        ' tracked by the -3 marker that ResolverDocumento clears.
        If Not ListCabecerasUnicasImprimidas.Contains(-3) Then
            ListCabecerasUnicasImprimidas.Add(-3)
            posX += 20
            Dim el1 As New ElementoDisenyo With
            {
                    .zTexto = Traduc(2562),
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.DERECHA,
                    .zBordes = New Rectangle(posX, poY, 53, AlturaTextoPx)
                    }
            poElementos.Add(el1)
            ' Right-aligned columns are counted back from the right edge. Example with right edge
            ' W: amount W-53 to W, price per unit W-86 to W-53, price W-132 to W-86; the header
            ' uses the same positions for its labels.
            posX = MargenDerechoElemento
            Dim el3 As New ElementoDisenyo With
            {
                    .zTexto = zMetrologia.Moneda,
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.DERECHA,
                    .zBordes = New Rectangle(posX - 53, poY, 53, AlturaTextoPx)
                    }
            posX -= 53
            poElementos.Add(el3)
            posX -= 33
            Dim el2 As New ElementoDisenyo With
            {
                    .zTexto = Traduc(1565),
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                    .zBordes = New Rectangle(posX - 46, poY, 46, AlturaTextoPx)
                    }
            poElementos.Add(el2)
            'agregamos la linea
            posX = MargenDerechoElemento
            ' The rule sits one pixel plus one row margin below the header, across the full width,
            ' and the line itself starts 4 pixels lower.
            poY += (MargenInferiorElemento + 1)
            Dim elLinea As New ElementoDisenyo With
            {
                    .zTipoDeControl = TipoElemento.LINEA,
                    .zColorFondo = Color.Black,
                    .zTexto = "",
                    .zFuente = fuente12Normal.Clone,
                    .zBordes = New Rectangle(MargenIzquierdoElemento, poY, posX, 1)
                    }
            poElementos.Add(elLinea)
            poY += 4
        End If
        'Unidades
        'TEXTO BASICO:
        Dim Unidades As Decimal = dr("Unidades")
        ' A negative quantity adds a return notice line, and the quantity is printed as its
        ' absolute value.
        If Unidades < 0 Then
            'Hay devolucion, hay que indicarlo
            Dim elDev As New ElementoDisenyo With
                                        {
                                            .zTexto = Traduc(10540),
                                            .zFuente = fuente12Normal.Clone,
                                            .zTipoDeControl = TipoElemento.TEXTO,
                                            .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                                            .zBordes = New Rectangle(MargenIzquierdoElemento, poY, 220, AlturaTextoPx)
                                        }
            poElementos.Add(elDev)
            poY += MargenInferiorElemento
            Unidades = Math.Abs(Unidades)
        End If
        'Descripcion
        Dim descripcion As String = dr("Descripcion").ToString
        ' The description is cut to 25 characters to fit its 220 pixel box.
        If descripcion.Length > 25 Then
            descripcion = descripcion.Substring(0, 25)
        End If
        Dim elDesc As New ElementoDisenyo With
                                  {
                                        .zTexto = descripcion,
                                        .zFuente = fuente12Normal.Clone,
                                        .zTipoDeControl = TipoElemento.TEXTO,
                                        .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                                        .zBordes = New Rectangle(MargenIzquierdoElemento, poY, 220, AlturaTextoPx)
                                  }
        poElementos.Add(elDesc)
        poY += MargenInferiorElemento
        Dim esInvitacion As Boolean = CBool(dr("Invitacion"))
        Dim textoResumido As String
        ' An invitation line always shows its translated text; otherwise the offer description is
        ' shown only when it is not empty.
        If esInvitacion Then
            textoResumido = Traduc(6061)
        Else
            textoResumido = dr("Descrip_Oferta_Tda").ToString
        End If
        If Not String.IsNullOrEmpty(textoResumido) Then
            Dim elPromo As New ElementoDisenyo With
                {
                        .zTexto = textoResumido,
                        .zFuente = fuente12Normal.Clone,
                        .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                        .zBordes = New Rectangle(MargenIzquierdoElemento, poY, 208, AlturaTextoPx)
                    }
            poElementos.Add(elPromo)
            poY += MargenInferiorElemento
        End If

        Dim Tara As Decimal = dr("Tara")
        Dim imprimirLineaTara = Tara > 0
        Dim esArticuloPesaje As Boolean = dr("Articulo_de_Peso")
        Dim esPesoAproximado As Boolean = dr("Peso_Aproximado")


        posX = MargenIzquierdoElemento
        'Bruto
        If imprimirLineaTara OrElse esPesoAproximado Then
            Dim elB As New ElementoDisenyo
            If esPesoAproximado Then
                elB.zTexto = "PA"   'Peso aprox
            Else
                elB.zTexto = "N"    'Neto
            End If
            elB.zFuente = fuente12Normal.Clone
            elB.zAlineacionTexto = enumAlineacionTexto.DERECHA
            elB.zBordes = New Rectangle(posX, poY, 23, AlturaTextoPx)
            poElementos.Add(elB)
        End If
        posX += 23

        Dim txtCantidadPeso As String
        Dim unidadPeso As String
        Dim tTara As String = ""

        ' Weight items format the quantity and tare with the weight formatter and weight unit;
        ' piece items use the unit formatter, and their tare text stays empty.
        If esArticuloPesaje Then
            'Es un articulo de peso
            txtCantidadPeso = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPeso(Unidades)
            unidadPeso = zMetrologia.UnidadPesajePeso
            tTara = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPeso(Tara)
        Else
            'Es un articulo de pieza
            txtCantidadPeso = zModImpresionDeclaracions.Formateador.FormateaMetrologicoUnidad(Unidades)
            unidadPeso = zMetrologia.UnidadPesajeUnit
        End If

        Dim texto_descuento As String = ""
        ' A discount line is added only for non-invitation lines with a positive Dto1_Importe.
        If Not esInvitacion AndAlso CDec(dr("Dto1_Importe")) > 0 Then
            texto_descuento = "Descuento Efectuado " & zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CDec(dr("Dto1_Importe"))) & " " & zMetrologia.Moneda
        End If

        Dim precioUnidad As String = zMetrologia.Moneda & "/" & unidadPeso
        Dim tPrecio As String = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CDec(dr("Precio")))
        Dim tImporte As String = zModImpresionDeclaracions.Formateador.FormateaMetrologicoPrecio(CDec(dr("Total_Linea")))
        Dim elUnid As New ElementoDisenyo With
            {
            .zTexto = txtCantidadPeso,
            .zFuente = fuente12Normal.Clone,
            .zAlineacionTexto = enumAlineacionTexto.DERECHA,
            .zBordes = New Rectangle(posX, poY, 45, AlturaTextoPx)
            }
        posX += 45
        poElementos.Add(elUnid)
        Dim elUnidTxt As New ElementoDisenyo With
            {
            .zTexto = unidadPeso,
            .zFuente = fuente12Normal.Clone,
            .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
            .zBordes = New Rectangle(posX, poY, 22, AlturaTextoPx)
            }
        poElementos.Add(elUnidTxt)
        posX = MargenDerechoElemento
        Dim elImporte As New ElementoDisenyo With
                {
                .zTexto = tImporte,
                .zFuente = fuente12Normal.Clone,
                .zAlineacionTexto = enumAlineacionTexto.DERECHA,
                .zBordes = New Rectangle(posX - 53, poY, 53, AlturaTextoPx)
                }
        poElementos.Add(elImporte)
        posX -= 53
        Dim elPrecioUd As New ElementoDisenyo With
                {
                .zTexto = precioUnidad,
                .zFuente = fuente12Normal.Clone,
                .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                .zBordes = New Rectangle(posX - 33, poY, 33, AlturaTextoPx)
                }
        posX -= 33
        poElementos.Add(elPrecioUd)
        Dim elPrecio As New ElementoDisenyo With
                {
                .zTexto = tPrecio,
                .zFuente = fuente12Normal.Clone,
                .zAlineacionTexto = enumAlineacionTexto.DERECHA,
                .zBordes = New Rectangle(posX - 46, poY, 46, AlturaTextoPx)
                }
        poElementos.Add(elPrecio)
        poY += MargenInferiorElemento
        posX = MargenIzquierdoElemento
        'tara
        If imprimirLineaTara Then
            Dim seTareoPredefinido As Boolean = CBool(dr("Tara_Predefinida"))
            Dim elPred As New ElementoDisenyo
            elPred.zTexto = If(seTareoPredefinido, "PT", "T")
            elPred.zFuente = fuente12Normal.Clone
            elPred.zAlineacionTexto = enumAlineacionTexto.DERECHA
            elPred.zBordes = New Rectangle(posX, poY, 23, AlturaTextoPx)
            poElementos.Add(elPred)
            posX += 23
            Dim elTara As New ElementoDisenyo
            elTara.zTexto = tTara
            elTara.zFuente = fuente12Normal.Clone
            elTara.zAlineacionTexto = enumAlineacionTexto.DERECHA
            elTara.zBordes = New Rectangle(posX, poY, 45, AlturaTextoPx)
            poElementos.Add(elTara)
            posX += 45
            Dim elunidTara As New ElementoDisenyo
            elunidTara.zTexto = unidadPeso
            elunidTara.zFuente = fuente12Normal.Clone
            elunidTara.zAlineacionTexto = enumAlineacionTexto.IZQUIERDA
            elunidTara.zBordes = New Rectangle(posX, poY, 16, AlturaTextoPx)
            poElementos.Add(elunidTara)
            poY += MargenInferiorElemento
        End If
        If Not String.IsNullOrEmpty(texto_descuento) Then
            'promocion
            posX = MargenIzquierdoElemento
            'promo
            Dim elTexto1 As New ElementoDisenyo With
                    {
                    .zTexto = texto_descuento,
                    .zFuente = fuente12Normal.Clone,
                    .zAlineacionTexto = enumAlineacionTexto.IZQUIERDA,
                    .zBordes = New Rectangle(posX, poY, 3000 \ 10, AlturaTextoPx)
                    }
            poElementos.Add(elTexto1)
            poY += MargenInferiorElemento
        End If
        ' The section height is the Y reached, so each optional row added increases it by one
        ' margin.
        Return New ClsImpresionSeccionResuelta(poY, poElementos)
    End Function

    ''' <summary>
    ''' Entry point: resolves the document and asks the compositor for the printed copies and the
    ''' delivery-matrix copies configured in OpCLP.
    ''' </summary>
    Public Function GenerarDocumentosImprimibles(pdsDatos As DataSet, pTablaMaster As DataTable) As ClsDocumentosImprimibles
        Return ResolverDocumento(pdsDatos, pTablaMaster).ComponerDocumentos(OpCLP.Copias, OpCLP.CopiasMatrizEntrega)
    End Function

    ''' <summary>
    ''' The empty-string key is seeded with Nothing so elements with no associated table find an
    ''' entry.
    ''' </summary>
    Public Function GenerarDicDatosEnlazables(ByVal dr As DataRow) As Dictionary(Of String, DataRow)
        Dim dic As New Dictionary(Of String, DataRow) From {{"", Nothing}}
        GenerarDicDrsEnlazablesRecursivo(dr, dic)
        Return dic
    End Function

    Public Sub GenerarDicDrsEnlazablesRecursivo(ByVal dr As DataRow, ByVal dic As Dictionary(Of String, DataRow))
        Dim nombreTabla As String
        Dim drParent As DataRow
        If dr IsNot Nothing Then
            nombreTabla = dr.Table.TableName.Trim.ToUpper
            ' Each table name is added once; the first row reached for a table wins, and a visited
            ' table is not expanded again, which also ends cycles in the relations.
            If Not dic.ContainsKey(nombreTabla) Then
                dic.Add(nombreTabla, dr)
                For Each rel As DataRelation In dr.Table.ParentRelations
                    ' Climbs every parent relation depth-first; a row with no parent gives
                    ' Nothing, which the recursion ignores.
                    drParent = dr.GetParentRow(rel, DataRowVersion.Current)
                    GenerarDicDrsEnlazablesRecursivo(drParent, dic)
                Next
            End If
        End If
    End Sub
End Class
