' Imports a text file of delivery notes into purchase notes or sales notes, one note at a time.
' Each import method first reads the ParametrosCompraVenta row with Codigo=1, which supplies the
' series, the counterparty and the defaults, and checks them against the master data. It then
' splits the file into notes, each ended by an X@# line, and each note into pipe-separated
' records: C starts a header, L adds a line, T adds a size-and-colour subline to the latest line,
' and X@# saves the note. A failed record check appends an upper-case Spanish message to messages,
' drops the rest of that note and moves on to the next note, while a failed setup check ends the
' whole import. The two private functions supply the next number of a series and return negative
' codes for a missing or blocked series.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports CapaDatos_Stocks

Partial Public Class DeliveryNoteFileImporter

    ' ************************************************************************************************************
    Public Shared Sub ImportPurchaseNotes(filePath As String, ByRef messages As String, ByRef hasErrors As Boolean, ByRef hasWarnings As Boolean, ByRef hasLogicErrors As Boolean)
        ' ************************************************************************************************************

        Dim counter, lineWarehouse, articleCode As Decimal
        ' lineDate lives outside the loops, like lineWarehouse, articleCode and lineNumber. A T
        ' record carries none of these values, so it reuses the ones from the L record read before
        ' it in the same note.
        Dim lineDate As DateTime
        ' noteNumber is the number the file gives a note in its C record. It only labels messages;
        ' the stored note gets newCode from the series.
        Dim noteNumber, lineNumber As Decimal
        ' Set once for each C record from the supplier master and read by every L record of that
        ' note, to decide whether Por_RE gets the surcharge rate or 0.
        Dim hasSurcharge As Boolean
        ' Carries over between L records, but each line searches the VAT table again before its
        ' final Por_RE is decided.
        Dim surchargeRate As Decimal

        ' Cleared here, so every later message in this method is appended to an empty string.
        messages = ""

        ' A missing file ends the import before any database read. Only messages reports this; the
        ' flags keep the values they came in with.
        If Not My.Computer.FileSystem.FileExists(filePath) Then
            messages = String.Format("EL FICHERO {0} NO EXISTE.", filePath)
            Exit Sub
        End If

        With New zTableAdapter

            Dim parameterTable As New CapaDatos.DsParametrosCompraVenta.ParametrosCompraVentaDataTable
            ' Only the row with Codigo=1 is read. It holds the purchase counter, series, supplier,
            ' supplier note code, note type and VAT exemption used for every note in the file.
            .Fill(parameterTable, "*", "ParametrosCompraVenta", "Codigo=1")
            Dim parameters As CapaDatos.DsParametrosCompraVenta.ParametrosCompraVentaRow
            If parameterTable.Rows.Count > 0 Then
                parameters = parameterTable.Rows(0)
            Else

                messages = String.Format("LA TABLA DE CONFIGURACIÓN DE LOS PARÁMETROS COMPRA/VENTA ESTÁ VACÍA. IMPOSIBLE CONTINUAR")
                Exit Sub
            End If

            ' counter starts at 0, so it becomes ContadorCompras + 1. A stored counter of 999998
            ' gives 999999 and passes; 999999 gives 1000000 and stops the import.
            counter += parameters.ContadorCompras + 1

            ' Like the empty-parameters case above, this exit leaves hasErrors untouched and
            ' reports through messages only.
            If counter > 999999 Then
                messages = String.Format("EL CONTADOR DE COMPRAS DE LA TABLA DE CONFIGURACIÓN DE LOS PARÁMETROS COMPRA/VENTA EXCEDE EL VALOR MÁXIMO DE 999999. IMPOSIBLE CONTINUAR")
                Exit Sub
            End If

            Dim series As String = parameters.SerieCompras
            ' Series, next number, supplier and note type are all checked before the file is read.
            ' A bad configuration therefore imports no note at all and sets hasErrors.
            If Not SeriesChecker.SeriesExists(series) Then
                messages = messages & String.Format("LA SERIE {0} NO EXISTE.", series) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            ' The helper returns -1 for a missing series. The value 0 and values above 999999 come
            ' from SiguienteNumero, and the messages treat them as a series that cannot take
            ' another note.
            Dim nextNumber As Decimal = GetNextPurchaseNoteNumber(series)
            If nextNumber < 0 Then
                messages = String.Format("LA SERIE {0} NO EXISTE.", series)
                hasErrors = True
                Exit Sub
            End If

            If nextNumber > 999999 Then
                messages = String.Format("PARA LA SERIE {0} NO ES POSIBLE CREAR MÁS ALBARANES DE COMPRA PUES SE HA LLEGADO AL LÍMITE.", series)
                hasErrors = True
                Exit Sub
            End If

            If nextNumber = 0 Then
                messages = String.Format("PARA LA SERIE {0} NO ES POSIBLE CREAR MÁS ALBARANES DE COMPRA PUES SE SOBREESCRIBIRÍAN.", series)
                hasErrors = True
                Exit Sub
            End If

            ' These values come from the parameter row and go unchanged into every note header.
            ' The file supplies only each note's number, date and warehouse.
            Dim supplierCode As Decimal = parameters.CodProveedor
            Dim supplierNoteCode As String = parameters.CodAlbaProv
            Dim noteType As Decimal = parameters.TipoAlba
            Dim vatExempt As Boolean = parameters.IVA_Exento

            If Not SupplierReader.SupplierExists(supplierCode) Then
                messages = messages & String.Format("EL PROVEEDOR {0} NO EXISTE.", supplierCode) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            If Not NoteTypeChecker.NoteTypeExists(noteType) Then
                messages = messages & String.Format("EL TIPO DE ALBARÁN DE COMPRA {0} NO EXISTE.", noteType) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            ' These objects are built once and reused for every note. The VAT table is loaded in
            ' full, ordered by Codigo, and searched in memory by each L record rather than queried
            ' once per line.
            Dim vatTable As New DsIva.IvaDataTable
            Dim vatAdapter As New zTableAdapter
            Dim supplierAdapter As New zTableAdapter
            Dim definitionAdapter As New zTableAdapter
            Dim descriptionAdapter As New zTableAdapter
            ' One note object serves the whole file. Each C record restarts it through Nuevo, the
            ' following L and T records add rows to its Lin(1) and Lin(3) tables, and the X@#
            ' record saves it.
            Dim purchaseNote As New PriceUpdater2(True, False)
            Dim suppliers As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
            Dim definitions As New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable
            vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo")

            ' The file is cut at each X@# line. For 'C|7|..', 'L|..', 'X@#', 'C|8|..', 'X@#' on
            ' separate lines, the cut gives three pieces, the last one empty, which is why the
            ' loop stops one short of the upper bound. A final note that lacks its X@# line is
            ' therefore never imported.
            Dim notes() As String = Split(My.Computer.FileSystem.ReadAllText(filePath), "X@#" & vbCrLf)
            For noteIndex As Integer = 0 To notes.GetUpperBound(0) - 1
                ' The terminator removed by the split is put back, so each note's last record is
                ' X@# and triggers the save. The first note above splits into 'C|7|..', 'L|..',
                ' 'X@#' and a trailing empty string, which matches no case.
                Dim lines() As String = Split(notes(noteIndex) & "X@#" & vbCrLf, vbCrLf)
                For lineIndex As Integer = 0 To lines.GetUpperBound(0)
                    ' Fields are pipe-separated, read by position and converted implicitly. A
                    ' record with too few fields raises an index error, and a non-numeric or
                    ' non-date value raises a cast error; this method catches neither.
                    Dim fields() As String = Split(lines(lineIndex), "|")
                    ' C is a header, L a line, T a size-and-colour subline of the latest L, and
                    ' X@# the end of a note. Every Exit For in these cases leaves only the record
                    ' loop, so the current note is dropped unsaved and the next note is processed.
                    Select Case fields(0)
                        Case "C"
                            ' C layout: field 1 is the note number in the file, field 2 the note
                            ' date, field 3 the warehouse.
                            noteNumber = fields(1)
                            Dim noteDate As DateTime = fields(2)
                            Dim headerWarehouse As Decimal = fields(3)
                            ' This check writes a message but does not set hasErrors. The same
                            ' holds for every L and T check below.
                            If Not WarehouseLookup.WarehouseExists(headerWarehouse) Then
                                messages = messages & String.Format("EL ALMACÉN {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", headerWarehouse, fields(1)) & vbCrLf
                                Exit For
                            End If
                            ' Numbered per note from the configured series. A result of 0 skips
                            ' this note and sets hasErrors.
                            Dim newCode As Decimal = purchaseNote.SiguienteNumero(series, "")
                            If newCode = 0 Then
                                messages = messages & "NO ES POSIBLE CREAR MÁS ALBARANES DE COMPRA PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES" & vbCrLf
                                hasErrors = True
                                Exit For
                            End If
                            ' Nuevo runs before the Cabecera assignments and before any L or T row
                            ' of the note is added. Every line and subline copies Serie_Albaran
                            ' and Codigo from this header.
                            purchaseNote.Nuevo(series, newCode)
                            purchaseNote.Cabecera.Cod_Proveedor = supplierCode

                            ' Only Codigo and Recargo_Equivalencia are read, for the configured
                            ' supplier. If no row comes back, the note gets no equivalence
                            ' surcharge.
                            supplierAdapter.Fill(suppliers, "Codigo,Recargo_Equivalencia", "Proveedores", "Codigo=" & supplierCode, "Codigo", True)
                            If suppliers.Rows.Count > 0 Then
                                ' DirectCast is needed because Rows(0) is typed as a plain
                                ' DataRow.
                                hasSurcharge = DirectCast(suppliers.Rows(0), CapaDatos_Stocks.DsProveedores.ProveedoresRow).Recargo_Equivalencia
                            Else
                                hasSurcharge = False
                            End If
                            purchaseNote.Cabecera.Tiene_RE = hasSurcharge

                            ' The file's note date serves as both the note date and the delivery
                            ' date.
                            purchaseNote.Cabecera.Fecha_Albaran = noteDate
                            purchaseNote.Cabecera.Fecha_Entrega = noteDate
                            purchaseNote.Cabecera.Cod_Alba_Proveedor = supplierNoteCode
                            purchaseNote.Cabecera.Cod_Almacen = headerWarehouse
                            purchaseNote.Cabecera.Tipo_Albaran = noteType
                            purchaseNote.Cabecera.IVA_Exento = vatExempt

                            ' Runs after every header field known here has been set and before
                            ' validation, so validation sees the completed header.
                            purchaseNote.RellenaNulosCabecera()

                            ' Any non-empty error text drops this note and sets hasErrors. The
                            ' message names the note by the file's number in fields(1).
                            Dim validationErrors As String = purchaseNote.ListaErroresValidacion()
                            If validationErrors <> "" Then
                                messages = messages & String.Format("IMPOSIBLE CREAR EL ALBARÁN {0}: HAY ERRORES DE VALIDACIÓN: {1} ", fields(1), validationErrors) & vbCrLf
                                hasErrors = True
                                Exit For
                            End If
                        Case "L"
                            ' L layout: 1 line number, 2 warehouse, 3 article, 4 description, 5
                            ' date, 6 units, 7 price, 8 discount, 9 VAT code, 10 VAT rate, 11 'S'
                            ' when the article has size and colour, with any other value meaning
                            ' it has not.
                            lineNumber = fields(1)
                            lineWarehouse = fields(2)
                            articleCode = fields(3)
                            Dim description As String = fields(4)
                            lineDate = fields(5)
                            Dim quantity As Decimal = fields(6)
                            Dim price As Decimal = fields(7)
                            Dim discount As Decimal = fields(8)
                            Dim vatCode As Decimal = fields(9)
                            Dim vatRate As Decimal = fields(10)
                            Dim hasSizeAndColour As Boolean
                            If fields(11) = "S" Then
                                hasSizeAndColour = True
                            Else
                                hasSizeAndColour = False
                            End If
                            ' The checks run in this order and the first failure drops the note:
                            ' warehouse exists, then the article exists, is active, is inventoried
                            ' and is not blocked for purchases.
                            If Not WarehouseLookup.WarehouseExists(lineWarehouse) Then
                                messages = messages & String.Format("EL ALMACÉN {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", lineWarehouse, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If Not ArticuloMantenimiento.ArticleExists(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If ArticuloMantenimiento.IsInactive(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} ESTÁ INACTIVO. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If Not ArticuloMantenimiento.IsInventoried(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If ArticuloMantenimiento.IsBlockedForPurchases(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} ESTÁ BLOQUEADO PARA COMPRAS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If

                            Dim vatRow As DsIva.IvaRow = Nothing
                            ' A linear search by code in the in-memory VAT table. The inner Exit
                            ' For leaves only this search.
                            For Each candidate As DsIva.IvaRow In vatTable.Select()
                                If candidate.Codigo = vatCode Then
                                    vatRow = candidate
                                    Exit For
                                End If
                            Next
                            If vatRow Is Nothing Then
                                messages = messages & String.Format("EL CÓDIGO DE IVA {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", vatCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' The file's rate must equal the stored rate for that code. If code 3
                            ' is stored at 21, a line giving 21 passes and a line giving 10 drops
                            ' the note.
                            If vatRow.Iva <> vatRate Then
                                messages = messages & String.Format("EL CÓDIGO DE IVA {0} NO SE CORRESPONDE CON EL PORCENTAJE DE IVA {1}. IMPOSIBLE CREAR EL ALBARÁN {2}", vatCode, vatRate, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' The file's flag must agree with the article master both ways: 'S' on
                            ' a plain article fails, and a missing 'S' on a size-and-colour
                            ' article fails too.
                            If ArticuloMantenimiento.HasSizeAndColour(articleCode) <> hasSizeAndColour Then
                                messages = messages & String.Format("HAY DISCREPANCIAS ENTRE LA INDICACIÓN QUE EL ARTÍCULO ES DE TALLA Y COLOR ENTRE LA LÍNEA DEL FICHERO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {0}", noteNumber) & vbCrLf
                                Exit For
                            End If
                            If Not ArticuloMantenimiento.IsBrokenDown(articleCode) AndAlso Not ArticuloMantenimiento.IsInventoried(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} ES ESCANDALLADO Y NO INVENTARIABLE. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If

                            ' A fresh row from the lines table, added to the table only after all
                            ' its fields are set. Serie_Albaran and Codigo tie it to the current
                            ' header.
                            Dim lineRow As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow = purchaseNote.Lin(1).NewRow()
                            With lineRow

                                .Serie_Albaran = purchaseNote.Cabecera.Serie_Albaran
                                .Codigo = purchaseNote.Cabecera.Codigo
                                ' CInt rounds a fractional line number to the nearest integer,
                                ' sending halves to the even one, so 2.5 becomes 2.
                                .Linea = CInt(lineNumber)
                                .Cod_Articulo = articleCode
                                .Descripcion_Articulo = description
                                .Uds = quantity
                                .Precio = price
                                .Dto = discount
                                .Cod_IVA = vatCode
                                .Por_IVA = vatRate
                                ' This first value is always replaced below, once the surcharge
                                ' rate for the line is known.
                                .Por_RE = surchargeRate
                                ' The surcharge rate comes from the first VAT row whose rate
                                ' equals the line's rate, not the row with the line's code. The
                                ' rate check above guarantees at least one such row. If that row
                                ' has Recargo 5.2, the line gets Por_RE 5.2 when the supplier has
                                ' the surcharge and 0 otherwise. This loop also overwrites vatRow.
                                For Each candidate As DsIva.IvaRow In vatTable.Select()
                                    vatRow = candidate
                                    If vatRow.Iva = vatRate Then
                                        surchargeRate = vatRow.Recargo
                                        Exit For
                                    End If
                                Next
                                If hasSurcharge Then
                                    .Por_RE = surchargeRate
                                Else
                                    .Por_RE = 0
                                End If

                                ' Imported lines carry no free units and a coefficient of 1.
                                ' Warehouse and date come from the line, and the supplier from the
                                ' parameter row.
                                .Uds_Regaladas = 0
                                .Coeficiente = 1
                                .Indice_Coeficiente = 1
                                .Cod_Almacen = lineWarehouse
                                .Fecha = lineDate
                                .Cod_Proveedor = supplierCode

                                ' Only rows added to Lin(1) become part of the note that the X@#
                                ' record saves.
                                purchaseNote.Lin(1).Rows.Add(lineRow)

                            End With
                        Case "T"
                            ' T layout: fields 2, 3 and 4 hold the three dimensions as
                            ' 'id///description', and field 5 the units; field 1 is not read.
                            ' Article, line number, warehouse and date come from the L record
                            ' before it.
                            Dim firstDimension As String = fields(2)
                            Dim secondDimension As String = fields(3)
                            Dim thirdDimension As String = fields(4)
                            ' Each dimension must split into exactly two parts. '4///Red' gives id
                            ' 4 and description 'Red', while '4' or '4///Red///X' drops the note.
                            Dim parts As String() = Split(firstDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA PRIMERA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' The id converts implicitly to Decimal, so a non-numeric id raises a
                            ' cast error.
                            Dim firstId As Decimal = parts(0)
                            Dim firstDescription As String = parts(1)
                            parts = Split(secondDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA SEGUNDA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            Dim secondId As Decimal = parts(0)
                            Dim secondDescription As String = parts(1)
                            parts = Split(thirdDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA TERCERA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            Dim thirdId As Decimal = parts(0)
                            Dim thirdDescription As String = parts(1)
                            Dim subUnits As Decimal = fields(5)

                            ' An id of 0 or less marks an unused dimension and skips both checks
                            ' for it. A used dimension must exist in Articulos_TyC_Definicion for
                            ' this article, dimension number and line id.
                            If firstId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=1 AND IdLinea=" & firstId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 1. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If secondId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=2 AND IdLinea=" & secondId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 2. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If thirdId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=3 AND IdLinea=" & thirdId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 3. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            ' A second pass also matches the description. Single quotes are
                            ' doubled for the SQL literal, so Men's is compared as 'Men''s'.
                            If firstId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & firstDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=1 AND IdLinea=" & firstId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA PRIMERA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If secondId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & secondDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=2 AND IdLinea=" & secondId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA SEGUNDA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If thirdId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & thirdDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=3 AND IdLinea=" & thirdId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA TERCERA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If

                            ' The subline shares Serie_Albaran, Codigo and Linea with its parent
                            ' line and stores the three dimension ids, using 0 for unused ones.
                            Dim subLineRow As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_Sublineas_TyCRow = purchaseNote.Lin(3).NewRow()
                            With subLineRow

                                .Serie_Albaran = purchaseNote.Cabecera.Serie_Albaran
                                .Codigo = purchaseNote.Cabecera.Codigo
                                .Linea = CInt(lineNumber)
                                .Cod_Articulo = articleCode
                                .D1 = firstId
                                .D2 = secondId
                                .D3 = thirdId
                                .Uds = subUnits
                                .Almacen = lineWarehouse
                                .Fecha = lineDate

                                purchaseNote.Lin(3).Rows.Add(subLineRow)

                            End With
                        ' Reached only when every earlier record of the note passed. A failed save
                        ' reports the note object's validation errors and moves on to the next
                        ' note; notes saved earlier in the loop are not undone here.
                        Case "X@#"
                            If Not purchaseNote.Grabar(False, True, True, True) Then
                                messages = messages & String.Format("EL ALBARÁN {0} NO HA PODIDO SER GRABADO: {1}", noteNumber, purchaseNote.ListaErroresValidacion()) & vbCrLf
                                Exit For
                            End If
                    End Select
                Next
            Next

        End With

    End Sub

    ' ************************************************************************************************************
    Public Shared Sub ImportSalesNotes(filePath As String, ByRef messages As String, ByRef hasErrors As Boolean, ByRef hasWarnings As Boolean, ByRef hasLogicErrors As Boolean)
        ' ************************************************************************************************************

        Dim counter, lineWarehouse, articleCode As Decimal
        ' As in the purchase import, these line values survive between records, so a T record uses
        ' those of the L record before it.
        Dim lineDate As DateTime
        Dim noteNumber, lineNumber As Decimal

        ' Unlike the purchase import, messages is not cleared first, so new text is appended to
        ' whatever the caller passed in.
        If Not My.Computer.FileSystem.FileExists(filePath) Then
            messages = String.Format("EL FICHERO {0} NO EXISTE.", filePath)
            Exit Sub
        End If

        With New zTableAdapter

            Dim parameterTable As New CapaDatos.DsParametrosCompraVenta.ParametrosCompraVentaDataTable
            ' The same configuration row, read here for the sales counter, series, customer,
            ' representative, default warehouse, credit acceptance, payment form and price list.
            .Fill(parameterTable, "*", "ParametrosCompraVenta", "Codigo=1")
            Dim parameters As CapaDatos.DsParametrosCompraVenta.ParametrosCompraVentaRow
            If parameterTable.Rows.Count > 0 Then
                parameters = parameterTable.Rows(0)
            Else

                messages = String.Format("LA TABLA DE CONFIGURACIÓN DE LOS PARÁMETROS COMPRA/VENTA ESTÁ VACÍA. IMPOSIBLE CONTINUAR")
                Exit Sub
            End If

            ' The same bound as for purchases, applied to ContadorVentas: a stored value of 999999
            ' gives 1000000 and stops the import.
            counter += parameters.ContadorVentas + 1

            If counter > 999999 Then
                messages = String.Format("EL CONTADOR DE VENTAS DE LA TABLA DE CONFIGURACIÓN DE LOS PARÁMETROS COMPRA/VENTA EXCEDE EL VALOR MÁXIMO DE 999999. IMPOSIBLE CONTINUAR")
                Exit Sub
            End If

            Dim series As String = parameters.SerieVentas
            If Not SeriesChecker.SeriesExists(series) Then
                messages = messages & String.Format("LA SERIE {0} NO EXISTE.", series) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            ' Sales series are also checked for a block on delivery notes before anything is read
            ' from the file.
            If SeriesChecker.SerieBloqueada(series, SeriesChecker.TipoDoc.Albaranes) Then
                messages = messages & String.Format("LA SERIE {0} ESTÁ BLOQUEADA PARA LOS ALBARANES DE VENTA.", series) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            ' -1 and -2 repeat the two series checks above. Values of 0 or above 999999 stop the
            ' import, as in the purchase import.
            Dim nextNumber As Decimal = GetNextSalesNoteNumber(series)
            If nextNumber = -1 Then
                messages = String.Format("LA SERIE {0} NO EXISTE.", series)
                hasErrors = True
                Exit Sub
            End If

            If nextNumber = -2 Then
                messages = String.Format("LA SERIE {0} ESTÁ BLOQUEADA PARA ALBARANES DE VENTA.", series)
                hasErrors = True
                Exit Sub
            End If

            ' If the highest stored note of the series is 999999, the helper returns 1000000 and
            ' the import stops here.
            If nextNumber > 999999 Then
                messages = String.Format("PARA LA SERIE {0} NO ES POSIBLE CREAR MÁS ALBARANES DE VENTA PUES SE HA LLEGADO AL LÍMITE.", series)
                hasErrors = True
                Exit Sub
            End If

            If nextNumber = 0 Then
                messages = String.Format("PARA LA SERIE {0} NO ES POSIBLE CREAR MÁS ALBARANES DE VENTA PUES SE SOBREESCRIBIRÍAN.", series)
                hasErrors = True
                Exit Sub
            End If

            ' Every imported sales note gets this customer, representative, credit acceptance,
            ' payment form and price list, and each is checked to exist before the file is read.
            Dim customerCode As Decimal = parameters.CodCliente
            Dim salesRepCode As Decimal = parameters.CodRepresentante
            Dim defaultWarehouse As Decimal = parameters.AlmacenDefecto
            Dim acceptCreditExceeded As Boolean = parameters.AceptarCreditoSuperado
            Dim paymentForm As Decimal = parameters.FormaDePago
            Dim priceListCode As Decimal = parameters.TarifaVenta

            If Not CustomerMaintenance.ExisteCliente(customerCode) Then
                messages = messages & String.Format("EL CLIENTE {0} NO EXISTE.", customerCode) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            If Not CommissionCalculator.SalesRepExists(salesRepCode) Then
                messages = messages & String.Format("EL REPRESENTANTE {0} NO EXISTE.", salesRepCode) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            ' defaultWarehouse is only checked for existence. Each note's header warehouse comes
            ' from its C record.
            If Not WarehouseLookup.WarehouseExists(defaultWarehouse) Then
                messages = messages & String.Format("EL ALMACÉN {0} NO EXISTE.", defaultWarehouse) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            If Not PaymentFormNames.PaymentFormExists(paymentForm) Then
                messages = messages & String.Format("LA FORMA DE PAGO {0} NO EXISTE.", paymentForm) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            If Not PriceList.PriceListExists(priceListCode) Then
                messages = messages & String.Format("LA TARIFA DE VENTA {0} NO EXISTE.", priceListCode) & vbCrLf
                hasErrors = True
                Exit Sub
            End If

            Dim vatTable As New DsIva.IvaDataTable
            Dim vatAdapter As New zTableAdapter
            Dim definitionAdapter As New zTableAdapter
            Dim descriptionAdapter As New zTableAdapter
            ' One sales note object is reused across the file and restarted by Nuevo for each C
            ' record.
            Dim salesNote As New SalesNoteMaintenance(True, False)
            Dim definitions As New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable
            ' The VAT table is loaded once and searched in memory by every L record, as in the
            ' purchase import.
            vatAdapter.Fill(vatTable, "*", "Iva", "", "Codigo")

            ' The file is split as in the purchase import, so the same terminator rules apply and
            ' a final note without its X@# line is skipped.
            Dim notes() As String = Split(My.Computer.FileSystem.ReadAllText(filePath), "X@#" & vbCrLf)
            For noteIndex As Integer = 0 To notes.GetUpperBound(0) - 1
                Dim lines() As String = Split(notes(noteIndex) & "X@#" & vbCrLf, vbCrLf)
                For lineIndex As Integer = 0 To lines.GetUpperBound(0)
                    Dim fields() As String = Split(lines(lineIndex), "|")
                    Select Case fields(0)
                        Case "C"
                            noteNumber = fields(1)
                            Dim noteDate As DateTime = fields(2)
                            Dim headerWarehouse As Decimal = fields(3)
                            ' lastNote is passed to GetNextNumber and not read afterwards.
                            Dim lastNote As String = ""
                            ' The number is fetched for each note. A result of 0 drops this note
                            ' and sets hasErrors.
                            Dim newCode As Decimal = SalesNoteMaintenance.GetNextNumber(series, lastNote)
                            If newCode = 0 Then
                                messages = messages & "NO ES POSIBLE CREAR MÁS ALBARANES DE VENTA PUES O SE HA LLEGADO AL LÍMITE O SE SOBREESCRIBIRÍAN ALBARANES" & vbCrLf
                                hasErrors = True
                                Exit For
                            End If
                            salesNote.Nuevo(series, newCode)
                            ' ImportMode is set on each new note right after Nuevo, before the
                            ' header fields are filled.
                            salesNote.ImportMode = True
                            salesNote.CabeceraActual.Codigo_Cliente = customerCode
                            salesNote.CabeceraActual.Representante = salesRepCode
                            salesNote.CabeceraActual.Almacen = headerWarehouse
                            salesNote.CabeceraActual.Aceptar_Credito_Superado = acceptCreditExceeded
                            salesNote.CabeceraActual.Forma_Pago = paymentForm
                            salesNote.CabeceraActual.Tarifa_Venta = priceListCode
                            salesNote.CabeceraActual.Fecha_Albaran = noteDate

                            ' Runs after the header fields are set and before validation, as in
                            ' the purchase import.
                            salesNote.RellenaNulosCabecera()

                            ' A validation failure here drops the note without setting hasErrors.
                            Dim validationErrors As String = salesNote.ListaErroresValidacion()
                            If validationErrors <> "" Then
                                messages = messages & String.Format("IMPOSIBLE CREAR EL ALBARÁN {0}: HAY ERRORES DE VALIDACIÓN: {1} ", fields(1), validationErrors) & vbCrLf
                                Exit For
                            End If
                        Case "L"
                            ' The same L layout as the purchase import.
                            lineNumber = fields(1)
                            lineWarehouse = fields(2)
                            articleCode = fields(3)
                            Dim description As String = fields(4)
                            lineDate = fields(5)
                            Dim quantity As Decimal = fields(6)
                            Dim price As Decimal = fields(7)
                            Dim discount As Decimal = fields(8)
                            Dim vatCode As Decimal = fields(9)
                            Dim vatRate As Decimal = fields(10)
                            Dim hasSizeAndColour As Boolean
                            If fields(11) = "S" Then
                                hasSizeAndColour = True
                            Else
                                hasSizeAndColour = False
                            End If
                            ' Whether the article is broken down is read once and stored in
                            ' Desglosado on the line.
                            Dim isBrokenDown As Boolean = ArticuloMantenimiento.IsBrokenDown(articleCode)
                            If Not WarehouseLookup.WarehouseExists(lineWarehouse) Then
                                messages = messages & String.Format("EL ALMACÉN {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", lineWarehouse, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' Checks run in order: warehouse exists, then the article exists, is
                            ' active, is inventoried and is sellable in management. Sales lines
                            ' have no purchase-block check.
                            If Not ArticuloMantenimiento.ArticleExists(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If ArticuloMantenimiento.IsInactive(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} ESTÁ INACTIVO. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If Not ArticuloMantenimiento.IsInventoried(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} NO ES INVENTARIABLE. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            If Not ArticuloMantenimiento.IsSellableInManagement(articleCode) Then
                                messages = messages & String.Format("EL ARTÍCULO {0} NO ES VENDIBLE EN GESTIÓN. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If

                            Dim vatRow As DsIva.IvaRow = Nothing
                            For Each candidate As DsIva.IvaRow In vatTable.Select()
                                If candidate.Codigo = vatCode Then
                                    vatRow = candidate
                                    Exit For
                                End If
                            Next
                            If vatRow Is Nothing Then
                                messages = messages & String.Format("EL CÓDIGO DE IVA {0} NO EXISTE. IMPOSIBLE CREAR EL ALBARÁN {1}", vatCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' The file's rate must equal the stored rate for the VAT code, as in
                            ' the purchase import.
                            If vatRow.Iva <> vatRate Then
                                messages = messages & String.Format("EL CÓDIGO DE IVA {0} NO SE CORRESPONDE CON EL PORCENTAJE DE IVA {1}. IMPOSIBLE CREAR EL ALBARÁN {2}", vatCode, vatRate, noteNumber) & vbCrLf
                                Exit For
                            End If
                            ' The file's 'S' flag must agree with the article master in both
                            ' directions.
                            If ArticuloMantenimiento.HasSizeAndColour(articleCode) <> hasSizeAndColour Then
                                messages = messages & String.Format("HAY DISCREPANCIAS ENTRE LA INDICACIÓN QUE EL ARTÍCULO ES DE TALLA Y COLOR ENTRE LA LÍNEA DEL FICHERO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {0}", noteNumber) & vbCrLf
                                Exit For
                            End If

                            ' A fresh row from the sales lines table, added only after all its
                            ' fields are set.
                            Dim lineRow As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasRow = salesNote.Lin(1).NewRow()
                            With lineRow

                                ' Serie and Num_Albaran tie the line to the current header.
                                .Serie = salesNote.CabeceraActual.Serie
                                .Num_Albaran = salesNote.CabeceraActual.Num_Albaran
                                .Linea = lineNumber
                                .Almacen = lineWarehouse
                                .Fecha = lineDate
                                .Articulo = articleCode
                                .Descripcion = description
                                .Unidades = quantity
                                .Precio = price
                                .Dto1 = discount
                                .Dto2 = 0
                                ' Porcen_Iva takes the rate, while Iva and Codigo_Iva both take
                                ' the VAT code.
                                .Porcen_Iva = vatRate
                                .Iva = vatCode
                                .Desglosado = isBrokenDown
                                .Representante = salesRepCode
                                ' Every imported line is marked Producto_Servicio 1 and carries no
                                ' second discount.
                                .Producto_Servicio = 1
                                .Codigo_Iva = CInt(vatCode)
                                ' The VAT exemption depends only on the VAT code.
                                .ExencionIVA = AppSettings.GetExencionIva(vatCode)
                                ' Must follow the .Articulo assignment above, because it reads the
                                ' article code from the row itself.
                                .RegimenIvaForzado = AppSettings.GetForcedVatRegime(.Articulo)

                                salesNote.Lin(1).Rows.Add(lineRow)

                            End With
                        Case "T"
                            ' Size-and-colour records are validated as in the purchase import:
                            ' each field is a two-part 'id///description', and each used dimension
                            ' gets an existence check and then a description check.
                            Dim firstDimension As String = fields(2)
                            Dim secondDimension As String = fields(3)
                            Dim thirdDimension As String = fields(4)
                            Dim parts As String() = Split(firstDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA PRIMERA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            Dim firstId As Decimal = parts(0)
                            Dim firstDescription As String = parts(1)
                            parts = Split(secondDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA SEGUNDA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            Dim secondId As Decimal = parts(0)
                            Dim secondDescription As String = parts(1)
                            parts = Split(thirdDimension, "///")
                            If parts.GetUpperBound(0) <> 1 Then
                                messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS EN LA DESCRIPCIÓN DE LA TERCERA DIMENSIÓN DE TALLA Y COLOR. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                Exit For
                            End If
                            Dim thirdId As Decimal = parts(0)
                            Dim thirdDescription As String = parts(1)
                            Dim subUnits As Decimal = fields(5)

                            If firstId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=1 AND IdLinea=" & firstId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 1. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If secondId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=2 AND IdLinea=" & secondId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 2. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If thirdId > 0 Then
                                definitionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Codigo=" & articleCode & " AND NumD=3 AND IdLinea=" & thirdId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DEFINICIÓN DE TALLA Y COLOR Y EL CONTENIDO DE LA LÍNEA DE TALLA Y COLOR DEL FICHERO EN LA DIMENSIÓN 3. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If firstId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & firstDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=1 AND IdLinea=" & firstId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA PRIMERA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If secondId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & secondDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=2 AND IdLinea=" & secondId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA SEGUNDA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If
                            If thirdId > 0 Then
                                descriptionAdapter.Fill(definitions, "*", "Articulos_TyC_Definicion", "Descripcion='" & thirdDescription.Replace("'", "''") & "' AND Codigo=" & articleCode & " AND NumD=3 AND IdLinea=" & thirdId)
                                If definitions.Rows.Count <= 0 Then
                                    messages = messages & String.Format("PARA EL ARTÍCULO {0} HAY DISCREPANCIAS ENTRE LA DESCRIPCIÓN DE LA TERCERA DIMENSIÓN DE TALLA Y COLOR ENTRE EL FICHERO DE TEXTO Y LA BASE DE DATOS. IMPOSIBLE CREAR EL ALBARÁN {1}", articleCode, noteNumber) & vbCrLf
                                    Exit For
                                End If
                            End If

                            ' The subline is keyed by the Serie, Num_Albaran and Linea of its
                            ' parent line, with 0 standing for an unused dimension.
                            Dim subLineRow As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCRow = salesNote.Lin(3).NewRow()
                            With subLineRow

                                .Serie = salesNote.CabeceraActual.Serie
                                .Num_Albaran = salesNote.CabeceraActual.Num_Albaran
                                .Linea = CInt(lineNumber)
                                .Articulo = articleCode
                                .D1 = firstId
                                .D2 = secondId
                                .D3 = thirdId
                                .Unidades = subUnits
                                .Almacen = lineWarehouse
                                .Fecha = lineDate

                                salesNote.Lin(3).Rows.Add(subLineRow)

                            End With
                        ' Saves the note once all its records have passed. On failure the note's
                        ' validation errors are reported and the loop moves to the next note.
                        Case "X@#"
                            If Not salesNote.Grabar(False, True, True, True) Then
                                messages = messages & String.Format("EL ALBARÁN {0} NO HA PODIDO SER GRABADO: {1}", noteNumber, salesNote.ListaErroresValidacion()) & vbCrLf
                                Exit For
                            End If
                    End Select
                Next
            Next

        End With

    End Sub

    ''' <summary>
    ''' The code the next purchase note of a series takes: one above the highest, 1 for an empty
    ''' series; -1 when the series does not exist.
    ''' </summary>
    Private Shared Function GetNextPurchaseNoteNumber(ByVal series As String) As Decimal
        ' Returns -1 for a missing series before any note object is built.
        If Not SeriesChecker.SeriesExists(series) Then Return -1
        ' A separate note object is created only to ask for the next number and is not kept.
        Return New PriceUpdater2(False, False).SiguienteNumero(series, "")
    End Function

    ''' <summary>
    ''' The number the next sales note of a series takes: one above the highest in
    ''' AlbaranesVenta_Cabecera, 1 for an empty series; -1 when the series does not exist, -2 when it
    ''' is blocked for notes.
    ''' </summary>
    Private Shared Function GetNextSalesNoteNumber(ByVal series As String) As Decimal
        ' The existence check comes first, so a series that is both missing and blocked returns
        ' -1.
        If Not SeriesChecker.SeriesExists(series) Then Return -1
        If SeriesChecker.SerieBloqueada(series, SeriesChecker.TipoDoc.Albaranes) Then Return -2
        Using adapter As New zTableAdapter
            ' The series is passed as a SQL parameter, so its text never becomes part of the
            ' statement.
            Dim highest As Object = adapter.EjecutarEscalarConParametros("SELECT MAX(Num_Albaran) FROM AlbaranesVenta_Cabecera WHERE Serie = @Serie",
                                                                         New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", series)})
            ' MAX over no rows yields NULL, which arrives as DBNull, so an empty series starts at
            ' 1.
            If highest Is Nothing OrElse IsDBNull(highest) Then Return 1
            ' Otherwise the result is one above the highest number, so a maximum of 41 gives 42.
            Return CDec(highest) + 1
        End Using
    End Function

End Class
