' Imports purchase delivery notes from XML files named Albaran_*.xml in the folder given by the
' import parameters, creating one note per file in the given series. ImportDeliveryNotes first
' checks the series, default supplier, warehouse and note type. For each file it then deserializes
' the XML, resolves the supplier and each article, and builds header and line rows in staging
' tables, which it copies into a PriceUpdater2 and saves. Saved files are renamed with "-S" and
' unreadable ones with "-N", and each saved note is added to the three lists passed in by
' reference. Messages build up in a StringBuilder and are appended to the report file when
' reporting is enabled; the private helpers check series, dates and article references and fill
' null columns.
Partial Public Class DeliveryNoteImporter

    Public Shared Sub ImportDeliveryNotes(parametros As CapaDatos.DsImportaciones.DTZensalix3Row,
                          Serie As String, Filtros As Boolean,
                          ByRef listaAlbaranesCProcesados As List(Of String), ByRef listaCodigosCProcesados As List(Of Decimal), ByRef listaCodigosAProveedor As List(Of String))

        ' Message log shared by every check below; it is written to the report file and replaced
        ' at the start of each file and after each save.
        Dim l As New Text.StringBuilder
        Dim reporta2 As Boolean
        Dim ProveedorSelector As Decimal
        Dim nombreProveedorSelector As String = ""
        Dim RecargoAB As Boolean = False
        Dim AlmacenAb As Decimal
        Dim ficherorapport As String
        ' Adapters created once and reused inside the file loop: tmp17 for the article lookup of
        ' each line and tmp22 for the supplier lookup by account of each file.
        Dim tmp17 As New CapaUtil.zTableAdapter
        Dim tmp22 As New CapaUtil.zTableAdapter()
        Dim dstArticulos As New CapaDatos.DsArticulos.ArticulosDataTable
        Dim serieAlbaran As String
        Dim RutaArticulos As String
        Dim dstProveedoresCuenta As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
        Dim dstAlbCT As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable
        Dim dstAlbCL As New CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasDataTable
        Dim albaranModel As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow
        ' Line counter declared once for the whole run and never reset, so line numbers keep
        ' rising across files: a first file with three valid lines gets 1 to 3, and the next file
        ' starts at 4.
        Dim consecucioelemento As Decimal
        consecucioelemento = 0
        reporta2 = parametros.Rapport
        ficherorapport = parametros.FicheroRapport
        ProveedorSelector = parametros.AlbaCProveedor
        AlmacenAb = parametros.AlbaCAlmacen
        serieAlbaran = Serie
        RutaArticulos = parametros.RutaAlbaC
        Dim tipodeAlbaran As Decimal = parametros.AlbaCTipo
        ' The report is deleted once at the start so that the run's report begins empty; all later
        ' writes inside the loop append to it.
        If reporta2 Then
            If System.IO.File.Exists(ficherorapport) Then
                System.IO.File.Delete(ficherorapport)
            End If
        End If

        Dim dstseries As New CapaDatos.DsSeries.SeriesDataTable
        Dim tmp1 As New CapaUtil.zTableAdapter()
        Dim abrabr1 As String = "Serie"
        Dim tabatabla1 As String = "Series"
        ' Single quotes in the series are doubled so the value stays inside the quoted filter,
        ' e.g. A'B becomes Serie='A''B'.
        Dim filfil1 As String = "Serie='" & Replace(serieAlbaran, "'", "''") & "'"
        tmp1.Fill(dstseries, abrabr1, tabatabla1, filfil1, "", True, True, "")
        If dstseries.Rows.Count <= 0 Then
            If reporta2 Then
                l.AppendFormat("LA SERIE {0} NO EXISTE", serieAlbaran).AppendLine()
                My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString, False)
                Exit Sub
            End If
        End If

        Dim dstproveedores As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
        Dim tmp2 As New CapaUtil.zTableAdapter()
        Dim abrabr As String = "Codigo,Nombre,Recargo_Equivalencia"
        Dim tabatabla As String = "Proveedores"
        ' The supplier code is numeric, so it is joined into the filter without quotes.
        Dim filfil As String = "Codigo=" & ProveedorSelector
        tmp2.Fill(dstproveedores, abrabr, tabatabla, filfil, "", True, True, "")
        If dstproveedores.Rows.Count <= 0 Then
            If reporta2 Then
                l.AppendFormat("EL PROVEEDOR {0} NO EXISTE", ProveedorSelector).AppendLine()
                My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString, False)
                Exit Sub
            End If
        Else
            ' The default supplier's name and its recargo de equivalencia flag are kept here;
            ' RecargoAB set here is the flag that later fills Tiene_RE and Por_RE for every note,
            ' even when a file names another supplier.
            Dim rowProveedor As CapaDatos_Stocks.DsProveedores.ProveedoresRow = CType(dstproveedores.Rows(0), CapaDatos_Stocks.DsProveedores.ProveedoresRow)
            nombreProveedorSelector = rowProveedor.Nombre
            RecargoAB = rowProveedor.Recargo_Equivalencia
        End If

        Dim dsAlmTable As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable
        Dim tmp10 As New CapaUtil.zTableAdapter()
        Dim abrabr10 As String = "*"
        Dim tabatabla10 As String = "Almacenes"
        Dim filfil10 As String = "Codigo=" & AlmacenAb
        ' Checks that the warehouse the parameters assign to every note exists.
        tmp10.Fill(dsAlmTable, abrabr10, tabatabla10, filfil10, "", False, True, "")
        If dsAlmTable.Rows.Count <= 0 Then
            If reporta2 Then
                l.AppendFormat("EL ALMACÉN {0} NO EXISTE", AlmacenAb).AppendLine()
                My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString, False)
                Exit Sub
            End If
        End If

        Dim datosTipoAB As New CapaDatos_Stocks.DsTipoAlbaranCompra.TipoAlbaranCompraDataTable
        Dim tmp11 As New CapaUtil.zTableAdapter()
        Dim abrabr11 As String = "*"
        Dim tabatabla11 As String = "TipoAlbaranCompra"
        Dim filfil11 As String = "Codigo=" & tipodeAlbaran
        ' Checks that the note type the parameters assign to every note exists.
        tmp11.Fill(datosTipoAB, abrabr11, tabatabla11, filfil11, "", False, True, "")
        If datosTipoAB.Rows.Count <= 0 Then
            If reporta2 Then
                l.AppendFormat("EL TIPO DE ALBARÁN {0} NO EXISTE", tipodeAlbaran).AppendLine()
                My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString, False)
                Exit Sub
            End If
        End If

        Dim objeto As String = ""
        ' ControlSerie returns the next free number of the series, or 0 with a reason when the
        ' series is missing or blocked for notes; either a non-positive number or a message stops
        ' the run when reporting.
        If ControlSerie(serieAlbaran, objeto) <= 0 OrElse objeto <> "" Then
            If reporta2 Then
                l.AppendFormat("{0}-> {1}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), objeto).AppendLine()
                My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString, False)
                Exit Sub
            End If
        End If
        Dim dsIvaTable As New CapaDatos.DsIva.IvaDataTable
        Dim tmp23 As New CapaUtil.zTableAdapter()
        Dim abrabr23 As String = "*"
        Dim tabatabla23 As String = "Iva"
        Const filfil23 As String = ""
        ' All VAT rows are loaded once with an empty filter, so each line's rate is matched in
        ' memory with Select instead of querying per line.
        tmp23.Fill(dsIvaTable, abrabr23, tabatabla23, filfil23, "", False, True, "")

        ' The default supplier is saved so it can be restored for each file, because a file that
        ' names a known account switches ProveedorSelector for that file only.
        Dim proveedorPorDefecto As Decimal = ProveedorSelector
        Dim nombreProveedorPorDefecto As String = nombreProveedorSelector

        ' Only the top level of the folder is searched, and files are taken in the order GetFiles
        ' returns them.
        For Each ficheroimp As String In My.Computer.FileSystem.GetFiles(RutaArticulos, FileIO.SearchOption.SearchTopLevelOnly, "Albaran_*.xml")
            ' The pattern can also return renamed files ending in "-S" or "-N". Those are not read.
            If Not ficheroimp.EndsWith(".xml", StringComparison.OrdinalIgnoreCase) Then Continue For
            ' Text left in the log by an earlier skipped file is written to the report, and a new
            ' log is started for this file.
            If l.Length > 0 Then
                If reporta2 Then
                    My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString.Trim & vbNewLine, True)
                End If
                l = New Text.StringBuilder
            End If

            Dim nuevolistado As CapaDatosProcesos.Voxel.UniversalIxverentedTransactionERP
            ' The serializer maps the whole file onto the transaction type, whose GeneralData,
            ' Supplier and ProductList members are read below.
            Dim lector As New Xml.Serialization.XmlSerializer(GetType(CapaDatosProcesos.Voxel.UniversalIxverentedTransactionERP))
            Try
                ' The stream is closed on both paths before any move, so the file is no longer
                ' held open when it is renamed with "-N".
                Dim archivo As New System.IO.FileStream(ficheroimp, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Try
                    nuevolistado = CType(lector.Deserialize(archivo), CapaDatosProcesos.Voxel.UniversalIxverentedTransactionERP)
                Catch ex As Exception
                    If reporta2 Then
                        l.AppendFormat("{0}-> Error recuperando '{1}' formato no compatible: {2}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, ex.Message).AppendLine()
                    End If
                    archivo.Close()
                    ' A file that cannot be deserialized is renamed with "-N" so the ".xml" check
                    ' skips it on later runs.
                    My.Computer.FileSystem.MoveFile(ficheroimp, ficheroimp & "-N")
                    Continue For
                End Try
                archivo.Close()
            Catch ex As Exception
                If reporta2 Then
                    l.AppendFormat("{0}-> Error leyendo fichero {1}': {2}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, ex.Message).AppendLine()
                End If
                ' Errors opening the file land here and also rename it with "-N".
                My.Computer.FileSystem.MoveFile(ficheroimp, ficheroimp & "-N")
                Continue For
            End Try
            ' Any text already in the log sends this file to "-N" unread. The log is emptied at the
            ' start of each file, so only text from this file counts.
            If l.Length > 0 Then
                My.Computer.FileSystem.MoveFile(ficheroimp, ficheroimp & "-N")
                Continue For
            End If

            ' The note's date comes from GeneralData.Date and must be year first; a file with a
            ' date in any other form is skipped and keeps its .xml name, so it is found again on
            ' the next run.
            Dim lafechalinea As String = nuevolistado.GeneralData.Date
            Dim xmlsFecha As Date
            If Not BuscarMalFecha(lafechalinea) Then
                If reporta2 Then
                    l.AppendFormat("{0}-> Error leyendo fichero {1}': la fecha {2} no tiene el formato correcto", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, lafechalinea).AppendLine()
                End If
                Continue For
            End If

            ' The note date is always today, while the file's date becomes the delivery date.
            Dim fechaHoy As Date = Date.Today
            xmlsFecha = FechaALaInversa(lafechalinea)
            Dim bf As String

            Dim albpro As String = nuevolistado.GeneralData.Ref
            ' The supplier's note reference is cut to its first 15 characters; e.g. a 20-character
            ' reference keeps characters 1 to 15 and the cut is logged even when reporting is off.
            If albpro.Length > 15 Then
                albpro = albpro.Substring(0, 15)
                l.AppendFormat("{0}-> Error leyendo fichero {1}': el código del albarán según proveedor {2} ha sido recortado a 15 caracteres", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, albpro).AppendLine()
            End If
            Dim codigosProveedorAAsignar As String = ""
            ' Both the supplier code and the name are restored to the defaults so that a supplier
            ' found for an earlier file does not carry over; codigoProveedorAASignar keeps the
            ' default for the messages below.
            ProveedorSelector = proveedorPorDefecto
            nombreProveedorSelector = nombreProveedorPorDefecto
            Dim codigoProveedorAASignar As Decimal = ProveedorSelector
            Dim ProvConoxmla As Boolean = True

            If Not nuevolistado.Supplier.CustomerSupplierID Is Nothing Then
                codigosProveedorAAsignar = nuevolistado.Supplier.CustomerSupplierID
            Else
                ProvConoxmla = False
            End If
            If ProvConoxmla Then
                dstProveedoresCuenta.Clear()
                Dim abrabr22 As String = "Codigo,Nombre,Cuenta_PGC"
                Dim tabatabla22 As String = "Proveedores"
                ' The file's CustomerSupplierID is matched against the supplier's Cuenta_PGC, with
                ' quotes doubled; when several suppliers share the account, the first row returned
                ' is used.
                Dim filfil22 As String = "Cuenta_PGC='" & Replace(codigosProveedorAAsignar, "'", "''") & "'"
                tmp22.Fill(dstProveedoresCuenta, abrabr22, tabatabla22, filfil22, "", True, True, "")
                If dstProveedoresCuenta.Rows.Count > 0 Then
                    Dim rowProveedor As CapaDatos_Stocks.DsProveedores.ProveedoresRow = CType(dstProveedoresCuenta.Rows(0), CapaDatos_Stocks.DsProveedores.ProveedoresRow)
                    ProveedorSelector = rowProveedor.Codigo
                    nombreProveedorSelector = rowProveedor.Nombre
                Else
                    ' When the account is unknown, the default supplier stays in place and only a
                    ' message is logged, so the file is still imported.
                    l.AppendFormat("{0}-> Error leyendo fichero {1}': el código del proveedor en el albarán: {2}, no se encuentra en la base de datos: se aplicará el proveedor por defecto: {3}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, codigosProveedorAAsignar, codigoProveedorAASignar).AppendLine()
                End If
            Else
                l.AppendFormat("{0}-> Error leyendo fichero {1}': no hay asignado código del proveedor en el albarán: se aplicará el proveedor por defecto: {2}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, codigoProveedorAASignar).AppendLine()
            End If

            ' The staging tables are emptied for each file, so each holds only the header and
            ' lines of the current note.
            dstAlbCT.Clear()
            dstAlbCL.Clear()

            ' The staging header gets code 0 because the real number is only taken from the series
            ' just before saving; its values are copied onto the real header later.
            albaranModel = CType(dstAlbCT.NewRow(), CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraRow)
            albaranModel.Serie_Albaran = serieAlbaran
            albaranModel.Codigo = Decimal.Zero
            albaranModel.Cod_Proveedor = ProveedorSelector
            albaranModel.Nom_Proveedor = nombreProveedorSelector
            albaranModel.Fecha_Albaran = fechaHoy
            albaranModel.Fecha_Entrega = xmlsFecha
            albaranModel.Cod_Alba_Proveedor = albpro
            albaranModel.Cod_Almacen = AlmacenAb
            albaranModel.Tipo_Albaran = tipodeAlbaran
            albaranModel.IVA_Exento = False
            albaranModel.Tiene_RE = RecargoAB
            ' Filled after the known columns are set, so only columns still null get default
            ' values.
            RellenaNulosFila(albaranModel)
            dstAlbCT.Rows.Add(albaranModel)

            'vamos a crear las líneasdealbaranes.
            For Each registro As CapaDatosProcesos.Voxel.CProductERP In nuevolistado.ProductList
                Dim codigosubpro As String = ""
                Dim cadena As String = registro.SupplierSKU
                ' BuscarPrinci returns the article code for the supplier's reference; a non-empty
                ' message means no article was found, and 0 with no message means the reference
                ' was empty.
                Dim pri As Decimal = BuscarPrinci(cadena, ProveedorSelector, codigosubpro)
                If codigosubpro <> "" Then
                    If reporta2 Then
                        l.AppendFormat("{0}-> En '{1}': {2}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, codigosubpro).AppendLine()
                    End If
                ElseIf pri <= 0 Then
                    If reporta2 Then
                        l.AppendFormat("{0}-> En '{1}' El código del artículo {2} tiene un valor incorrecto y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                    End If
                Else
                    Dim abrabr17 As String = "Codigo,Es_Inventariable,Bloqueo_Compras,Articulo_Inactivo,Tipo_Escandallo"
                    Dim tabatabla17 As String = "Articulos"
                    Dim filfil17 As String = "Codigo=" & pri
                    ' Only the article's flags and composite type are read; the first returned row
                    ' decides whether the line is kept.
                    tmp17.Fill(dstArticulos, abrabr17, tabatabla17, filfil17, "", True, True, "")
                    If dstArticulos.Rows.Count <= 0 Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El artículo {2} no existe y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If

                    Dim rowArticulo As CapaDatos.DsArticulos.ArticulosRow = CType(dstArticulos.Rows(0), CapaDatos.DsArticulos.ArticulosRow)
                    ' Each rejection below drops only this line; the note is still created with
                    ' the remaining lines.
                    If Not rowArticulo.Es_Inventariable Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El artículo {2} no es inventariable y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    ElseIf rowArticulo.Articulo_Inactivo Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El artículo {2} está inactivado y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For

                    ElseIf rowArticulo.Bloqueo_Compras Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El artículo {2} está bloqueado para compras y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    ElseIf rowArticulo.Tipo_Escandallo = 3 OrElse rowArticulo.Tipo_Escandallo = 4 Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El artículo {2} es escandallado compuesto o superescandallado y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If
                    Dim descripcionarticulo As String = registro.Item
                    ' A missing or blank Item drops the line.
                    If descripcionarticulo.Trim = "" Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': La descripción del artículo {2} está vacía y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If
                    Dim preciocoste As Decimal
                    If Not registro.UnitPrice Is Nothing Then
                        Try
                            ' A UnitPrice that cannot be converted lands in the Catch and drops
                            ' the line; a zero price is accepted and only negative ones are
                            ' rejected.
                            preciocoste = CapaUtil.zDecimales.CDecRenverel(registro.UnitPrice, Decimal.Zero)
                            If preciocoste < 0 Then
                                If reporta2 Then
                                    l.AppendFormat("{0}-> En '{1}': El importe unitario (UP) del artículo {2} es negativo y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                                End If
                                Continue For
                            End If
                        Catch ex As Exception
                            If reporta2 Then
                                l.AppendFormat("{0}-> En '{1}': El importe unitario (UP) del artículo {2} tiene un formato incorrecto y la línea no será procesada: {3}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena, ex.Message).AppendLine()
                            End If
                            Continue For
                        End Try
                    Else
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El importe unitario (UP) del artículo {2} está vacío y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If
                    Dim uds As Decimal
                    Try
                        ' Quantity is converted the same way but is not checked for sign, so zero
                        ' or negative units pass.
                        uds = CapaUtil.zDecimales.CDecRenverel(registro.Qty, Decimal.Zero)
                    Catch ex As Exception
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': Las unidades del artículo {2} tienen un formato incorrecto y la línea no será procesada: {3}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena, ex.Message).AppendLine()
                        End If
                        Continue For
                    End Try
                    Dim descuentosaplicados As Decimal = Decimal.Zero
                    If Not registro.Discounts Is Nothing Then
                        For Each descuento As CapaDatosProcesos.Voxel.CDiscountERP In registro.Discounts
                            ' Only the first discount entry is used; any further entries are
                            ' ignored.
                            descuentosaplicados = CapaUtil.zDecimales.CDecRenverel(descuento.Amount, Decimal.Zero)
                            Exit For
                        Next
                    Else
                        descuentosaplicados = Decimal.Zero
                    End If
                    If descuentosaplicados < 0 Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El importe del descuento (Amount) del artículo {2} es negativo y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If

                    Dim porcentajedto As Decimal
                    ' The discount amount becomes a ratio of the gross line value; e.g. price 10,
                    ' units 5 and discount 5 give 5 / 50 = 0.1, and a zero price or zero units
                    ' give 0 instead of a division by zero.
                    If preciocoste * uds <> 0 Then
                        porcentajedto = descuentosaplicados / (preciocoste * uds)
                    Else
                        porcentajedto = Decimal.Zero
                    End If
                    Dim tipoivaaplicado As Decimal = Decimal.Zero
                    For Each descuento As CapaDatosProcesos.Voxel.CTaxERP In registro.Taxes
                        ' Only the first tax entry's Rate is used, and 0 stays in place when the
                        ' list is empty.
                        tipoivaaplicado = CapaUtil.zDecimales.CDecRenverel(descuento.Rate, Decimal.Zero)
                        Exit For
                    Next
                    If tipoivaaplicado < 0 Then
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El importe del IVA (Rate) del artículo {2} es negativo y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, cadena).AppendLine()
                        End If
                        Continue For
                    End If

                    ' The rate is normalised with FPorcentaje before matching, so the same form is
                    ' compared with the Iva column.
                    tipoivaaplicado = CapaUtil.zDecimales.FPorcentaje(tipoivaaplicado)

                    Dim codigoiva As Decimal = Decimal.Zero
                    Dim ivapoco As Decimal = Decimal.Zero
                    Dim ivarecargo As Decimal = Decimal.Zero

                    ' The rate is written as an SQL number for the DataTable filter, so the
                    ' decimal separator does not depend on the culture.
                    bf = "Iva=" & CapaUtil.zSQL.Numero(tipoivaaplicado)

                    Dim f As CapaDatos.DsIva.IvaRow = Nothing
                    Dim rosarows() As DataRow = dsIvaTable.Select(bf)
                    ' The first VAT row with that rate supplies its code, its rate and its
                    ' recargo; a rate with no row drops the line.
                    For Each r As CapaDatos.DsIva.IvaRow In rosarows
                        f = r
                        Exit For
                    Next
                    If Not f Is Nothing Then
                        codigoiva = f.Codigo
                        ivapoco = f.Iva
                        ivarecargo = f.Recargo
                    Else
                        If reporta2 Then
                            l.AppendFormat("{0}-> En '{1}': El porcentaje del IVA {2} del artículo {3} no existe en la base de datos y la línea no será procesada", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, tipoivaaplicado, cadena).AppendLine()
                        End If
                        Continue For
                    End If

                    consecucioelemento += 1
                    Dim dstAlbCLRow As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow = CType(dstAlbCL.NewRow, CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow)
                    dstAlbCLRow.Serie_Albaran = serieAlbaran
                    dstAlbCLRow.Codigo = Decimal.Zero
                    dstAlbCLRow.Linea = consecucioelemento
                    dstAlbCLRow.Cod_Articulo = pri
                    dstAlbCLRow.Descripcion_Articulo = descripcionarticulo
                    ' The zDecimales helpers format units, price, discount and VAT before storing
                    ' them; Por_RE below takes the recargo as read from the VAT row.
                    dstAlbCLRow.Uds = CapaUtil.zDecimales.FUdsAlmacen(uds)
                    dstAlbCLRow.Coeficiente = 1
                    dstAlbCLRow.Precio = CapaUtil.zDecimales.FPrecioAlmacenExtenso(preciocoste)
                    dstAlbCLRow.Dto = CapaUtil.zDecimales.FPorcentaje(porcentajedto)
                    dstAlbCLRow.Cod_IVA = codigoiva
                    dstAlbCLRow.Por_IVA = CapaUtil.zDecimales.FPorcentaje(ivapoco)
                    'si tiene proveedor recargo de equivalencia...
                    If RecargoAB Then
                        dstAlbCLRow.Por_RE = ivarecargo
                        'si no lo tiene pues no ponemos recargo a ninguna línea 
                    Else
                        dstAlbCLRow.Por_RE = Decimal.Zero
                    End If
                    dstAlbCLRow.Uds_Regaladas = Decimal.Zero
                    dstAlbCLRow.Indice_Coeficiente = 1
                    dstAlbCLRow.Cod_Almacen = AlmacenAb
                    RellenaNulosFila(dstAlbCLRow)
                    dstAlbCL.Rows.Add(dstAlbCLRow)

                End If
            Next

            ' Two instances are used: albaran holds and saves the new note, and cual only supplies
            ' the next number of the series.
            Dim albaran As New PriceUpdater2(True, False)
            Dim mensajeerrorcodigo As String
            Dim cual As New PriceUpdater2(False, False)

            ' The number is taken only after the lines are built; 0 means no number could be
            ' given, and the file is then skipped and keeps its .xml name.
            Dim codigonuevoalba As Decimal = cual.SiguienteNumero(serieAlbaran, "")
            If codigonuevoalba = 0 Then
                If reporta2 Then
                    l.AppendFormat("{0}-> En '{1}': Imposible crear albarán en la serie {2} y el albarán no será procesado", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, serieAlbaran).AppendLine()
                End If
                Continue For
            Else
                albaran.Nuevo(serieAlbaran, codigonuevoalba)
                albaran.Cabecera.Cod_Proveedor = albaranModel.Cod_Proveedor
                albaran.Cabecera.Fecha_Albaran = albaranModel.Fecha_Albaran
                albaran.Cabecera.Fecha_Entrega = albaranModel.Fecha_Entrega
                albaran.Cabecera.Cod_Alba_Proveedor = albaranModel.Cod_Alba_Proveedor
                albaran.Cabecera.Cod_Almacen = albaranModel.Cod_Almacen
                albaran.Cabecera.Tipo_Albaran = albaranModel.Tipo_Albaran
                albaran.Cabecera.IVA_Exento = albaranModel.IVA_Exento
                albaran.Cabecera.Tiene_RE = albaranModel.Tiene_RE
                ' Null header columns are filled after the copied values, so only the columns not
                ' copied get defaults before validation.
                albaran.RellenaNulosCabecera()
                mensajeerrorcodigo = ""
                ' Header errors found here skip the file before any line is copied.
                mensajeerrorcodigo = albaran.ListaErroresValidacion()
                If mensajeerrorcodigo <> "" Then
                    If reporta2 Then
                        l.AppendFormat("{0}-> En '{1}': Hay errores de validación en el albarán en la serie {2} y el albarán no será procesado: {3}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, serieAlbaran, mensajeerrorcodigo).AppendLine()
                    End If
                    Continue For
                End If

                ' Each staged line is copied into the note's line table with the real note number
                ' replacing the 0 used while staging.
                For Each dr As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow In dstAlbCL.Select
                    Dim DrAlbC As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow
                    DrAlbC = CType(albaran.Lin(1).NewRow, CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_LineasRow)
                    DrAlbC.Serie_Albaran = dr.Serie_Albaran
                    DrAlbC.Codigo = codigonuevoalba
                    DrAlbC.Linea = dr.Linea
                    DrAlbC.Cod_Articulo = dr.Cod_Articulo
                    DrAlbC.Descripcion_Articulo = dr.Descripcion_Articulo
                    DrAlbC.Uds = dr.Uds
                    DrAlbC.Precio = dr.Precio
                    DrAlbC.Dto = dr.Dto
                    DrAlbC.Cod_IVA = dr.Cod_IVA
                    DrAlbC.Por_IVA = dr.Por_IVA
                    DrAlbC.Por_RE = dr.Por_RE
                    DrAlbC.Uds_Regaladas = dr.Uds_Regaladas
                    DrAlbC.Coeficiente = dr.Coeficiente
                    DrAlbC.Indice_Coeficiente = dr.Indice_Coeficiente
                    DrAlbC.Cod_Almacen = dr.Cod_Almacen
                    albaran.Lin(1).Rows.Add(DrAlbC)
                Next
                Dim mensajeerrorlin As String = ""

                ' Unlike the header check, errors found after the lines are added are only logged,
                ' and the save still runs.
                mensajeerrorlin = albaran.ListaErroresValidacion()
                If mensajeerrorlin <> "" Then
                    If reporta2 Then
                        l.AppendFormat("{0}-> En '{1}': Hay errores de validación en alguna de las líneas del albarán {2}-{3} y las líneas con errores no serán procesadas: {4}", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, serieAlbaran, codigonuevoalba, mensajeerrorlin).AppendLine()
                    End If
                End If

                ' A failed save is logged and the file is skipped without being renamed or listed.
                If Not albaran.Grabar(False, True, True, True) Then
                    If reporta2 Then
                        l.AppendFormat("{0}-> En '{1}': El albarán {2}-{3} no ha podido ser grabado", Date.Now.ToString("dd/MM/yyyy hh:mm:ss"), ficheroimp, serieAlbaran, codigonuevoalba).AppendLine()
                    End If
                    Continue For
                End If

                ' The three lists grow together, one entry per saved note, so the same index gives
                ' its series, new number and supplier reference.
                listaAlbaranesCProcesados.Add(serieAlbaran)
                listaCodigosCProcesados.Add(codigonuevoalba)
                listaCodigosAProveedor.Add(albpro)
                ' The "-S" rename keeps a saved file out of later runs, since the ".xml" check
                ' skips it.
                My.Computer.FileSystem.MoveFile(ficheroimp, ficheroimp & "-S")
                If reporta2 AndAlso l.Length > 0 Then
                    My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString.Trim & vbNewLine, True)
                End If
                ' A new log is started here and at the start of each file. Text from skipped files
                ' is written to the report before the next file is read.
                l = New Text.StringBuilder
            End If

        Next
        ' Text logged for the last file (a skipped one, since a save clears the log) is written
        ' here, because no further file starts the loop to flush it.
        If reporta2 AndAlso l.Length > 0 Then
            My.Computer.FileSystem.WriteAllText(ficherorapport, l.ToString.Trim & vbNewLine, True)
        End If

    End Sub

    ''' <summary>
    ''' The series check of a purchase-note import: the next free note number of the series, or 0
    ''' with the reason in pMensaje when the series does not exist or is blocked for notes.
    ''' </summary>
    Private Shared Function ControlSerie(ByVal pSerie As String, ByRef pMensaje As String) As Decimal
        ' The message starts empty, so callers can treat any text as a failure.
        pMensaje = ""
        If Not SeriesChecker.SeriesExists(pSerie) Then
            pMensaje = String.Format("LA SERIE {0} NO EXISTE", pSerie)
            Return 0
        End If
        If SeriesChecker.SerieBloqueada(pSerie, SeriesChecker.TipoDoc.Albaranes) Then
            pMensaje = String.Format("LA SERIE {0} ESTÁ BLOQUEADA PARA ALBARANES", pSerie)
            Return 0
        End If
        ' Returns the series' next free number, the same value the importer later gets for its
        ' first note.
        Return New PriceUpdater2(False, False).SiguienteNumero(pSerie, "")
    End Function

    ''' <summary>
    ''' True when a note date of the XML file is written year first (yyyy-MM-dd, with or without
    ''' its time, as the file's dates are), the form FechaALaInversa reads.
    ''' </summary>
    Private Shared Function BuscarMalFecha(ByVal pFecha As String) As Boolean
        Dim fFecha As Date
        ' Null, blank or any text not matching one of FormatosFecha exactly gives False; e.g. a
        ' day-first date or one with a time zone offset fails.
        Return pFecha IsNot Nothing AndAlso Date.TryParseExact(pFecha.Trim(), FormatosFecha, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, fFecha)
    End Function

    ''' <summary>
    ''' The date (day only) of a year-first text that BuscarMalFecha accepts.
    ''' </summary>
    Private Shared Function FechaALaInversa(ByVal pFecha As String) As Date
        ' ParseExact throws on text that BuscarMalFecha rejects, so it is called only after that
        ' check; the time, when present, is dropped.
        Return Date.ParseExact(pFecha.Trim(), FormatosFecha, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None).Date
    End Function

    ''' <summary>
    ''' Shared by both date helpers so the test and the conversion accept the same forms; the T in
    ''' the second format is matched literally.
    ''' </summary>
    Private Shared ReadOnly FormatosFecha() As String = {"yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd HH:mm:ss", "yyyy/MM/dd"}

    ''' <summary>
    ''' Gives every null column of a new row a value, as RellenaNulosCabecera does for a header: the
    ''' column's default, else "", 0, False or today.
    ''' </summary>
    Private Shared Sub RellenaNulosFila(ByVal pFila As DataRow)
        ' Columns with a value are left as they are; only nulls are filled.
        For Each fColumna As DataColumn In pFila.Table.Columns
            If Not pFila.IsNull(fColumna) Then Continue For
            ' The column's own default wins over the type-based values below.
            If fColumna.DefaultValue IsNot DBNull.Value Then
                pFila(fColumna) = fColumna.DefaultValue
            ElseIf fColumna.DataType Is GetType(String) Then
                pFila(fColumna) = ""
            ElseIf fColumna.DataType Is GetType(Integer) Then
                pFila(fColumna) = 0
            ElseIf fColumna.DataType Is GetType(Decimal) Then
                pFila(fColumna) = 0D
            ElseIf fColumna.DataType Is GetType(Boolean) Then
                pFila(fColumna) = False
            ElseIf fColumna.DataType Is GetType(Date) Then
                ' Date columns get today's date without the time; columns of any type not listed
                ' here stay null.
                pFila(fColumna) = Date.Now.Date
            End If
        Next
    End Sub

    ''' <summary>
    ''' The article a supplier's reference (SupplierSKU) stands for: the article itself when the
    ''' reference is an article code, else the article of that supplier's alternative code. 0 for
    ''' an empty reference; 0 with the reason in pMensaje when no article has it.
    ''' </summary>
    Private Shared Function BuscarPrinci(ByVal pReferencia As String, ByVal pProveedor As Decimal, ByRef pMensaje As String) As Decimal
        pMensaje = ""
        ' A blank reference returns 0 without a message, which the importer reports as an
        ' incorrect code.
        If pReferencia Is Nothing OrElse pReferencia.Trim() = "" Then Return 0
        Dim fUnidades As Decimal
        ' ResolveArticleCode gives the article code as text, or an empty string when neither an
        ' article nor an alternative code of this supplier matches.
        Dim fCodigo As String = StockSummaryBuilder.ResolveArticleCode(pReferencia, pProveedor, fUnidades)
        If fCodigo = "" Then
            pMensaje = String.Format("El código del artículo {0} no corresponde a ningún artículo ni código alternativo del proveedor {1} y la línea no será procesada", pReferencia, pProveedor)
            Return 0
        End If
        ' The article code text is converted with CDec, so the importer receives it as the numeric
        ' Codigo used in its article lookup.
        Return CDec(fCodigo)
    End Function

End Class
