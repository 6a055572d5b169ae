' Imports suppliers and waiters from delimited text files into the database, one record per
' CRLF-separated line. Each routine loads its lookup tables once, reads the whole file as code
' page 1252 and checks each line in turn: field count, then code, then field lengths, then numeric
' fields. It then makes sure the referenced postal code exists, and for suppliers the payment form
' too, creating it when the import row allows. Finally it creates a new record or overwrites an
' existing one, depending on the overwrite flag. Codes created during the run are added to the
' in-memory tables, so later lines in the same file see them as existing. Report lines are written
' only when Rapport is set.
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports System.Windows.Forms
Imports Traducs.Traducs

Partial Public Class ArticleImporter2

    ''' <summary>
    ''' Reads the supplier file named by ditr.FicheroProveedores. A line needs 13 fields in this
    ''' order: code, name, address, postal code, town, province, NIF, phone, fax, e-mail, invoice
    ''' discount, payment form and the S/N equivalence-surcharge flag. An invalid line is reported
    ''' and skipped, and the loop moves on, so one bad line never stops the rest of the file.
    ''' </summary>
    Public Shared Sub ImportSuppliers(ByVal ditr As DsImportaciones.DTImportRow, ByVal aUnProcesoDiario As Boolean)

        ' All settings are copied from the import row once, before the file is touched, so they
        ' stay fixed for the whole run.
        Dim rapport As Boolean = ditr.Rapport
        Dim ficheroRapport As String = ditr.FicheroRapport
        Dim sobreProveedores As Boolean = ditr.SobreProveedores
        Dim provCrearCP As Boolean = ditr.ProvCrearCP
        Dim provCrearFP As Boolean = ditr.ProvCrearFP
        Dim ficheroProveedores As String = ditr.FicheroProveedores
        Dim separador As String = ResolveSeparator(ditr.Separador)

        ' When the file does not exist the routine ends at once, without writing to the log or the
        ' report.
        If My.Computer.FileSystem.FileExists(ficheroProveedores) Then
            ' Both variables live outside the loop and are reused for every line. Each branch that
            ' later reads errores assigns it first.
            Dim existe As Boolean
            Dim errores As String

            ' WriteLog is called with the report file before any report line is written, and only
            ' when reporting is on.
            If rapport Then
                EventLogger.WriteLog(ficheroRapport, aUnProcesoDiario)
            End If
            ' The supplier, town and payment-form tables act only as in-memory indexes for
            ' FindByCodigo existence checks. They are filled once here, so rows that other
            ' processes add during the import are not seen.
            Dim dsAyPro As New DsProveedores.ProveedoresDataTable
            Dim taAyPro As New zTableAdapter
            Dim drAyPro As DsProveedores.ProveedoresRow
            Dim btProveedores As New SupplierReader
            Dim taPob As New zTableAdapter
            Dim taFP As New zTableAdapter
            Dim dtpo As New DsPoblaciones.PoblacionesDataTable
            Dim dtfp As New DsFormasDePago.FormasDePagoDataTable
            Dim btPobProv As New PopulationRecord
            Dim btFP As New PaymentFormNames
            taAyPro.Fill(dsAyPro, "Codigo", "Proveedores", "", "Codigo", True, True, "")
            taPob.Fill(dtpo, "Codigo", "Poblaciones", "", "Codigo", True, True, "")
            taFP.Fill(dtfp, "Codigo", "FormasDePago", "", "Codigo", True, True, "")

            Dim contenido As String
            Try
                ' The file is read as a whole with code page 1252. On any exception, a report line
                ' with the file name is written and nothing is imported.
                contenido = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ficheroProveedores, 1252)
            Catch ex As Exception
                If rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7856), ficheroProveedores))
                End If
                Exit Sub
            End Try

            ' The split is on CRLF only, so a file that uses bare LF line endings arrives as a
            ' single line. A trailing CRLF yields an empty last element, which the blank check
            ' below skips.
            Dim lineas() As String = Split(contenido, vbCrLf)
            Dim prov As String
            For i As Integer = 0 To lineas.GetUpperBound(0)

                ' Lets pending UI events run between lines so the window stays responsive during a
                ' long file. Event handlers can therefore run while the import is in progress.
                Application.DoEvents()

                ' Only the whole line is trimmed. Inner fields keep their spaces, and those spaces
                ' count towards the length limits and the lookups. Reported line numbers are i +
                ' 1, so they are 1-based and count blank lines as well.
                prov = lineas(i).Trim
                If prov = "" Then Continue For
                Dim campos() As String = Split(prov, separador)

                ' At least 13 fields are needed (upper bound 12). For example, a line with 12
                ' fields has upper bound 11 and is rejected. Fields after index 12 are ignored.
                If campos.GetUpperBound(0) < 12 Then
                    'Si faltan campos no se importa el Proveedor 
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7859), i + 1, lineas(i)))
                    End If
                    Continue For
                End If

                ' The code is checked in order: 1 to 9 characters, accepted by
                ' zRutinas.IsNumericoPuro, parsed by TryParseRenverel, and within 1 to 999999999.
                ' For example, "000000000" passes the length and digit checks but parses to 0 and
                ' fails the range check.
                If campos(0).Length < 1 OrElse campos(0).Length > 9 Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7860), i + 1, lineas(i)))
                    End If
                    Continue For
                ElseIf Not zRutinas.IsNumericoPuro(campos(0)) Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7861), i + 1, lineas(i)))
                    End If
                    Continue For
                Else
                    Dim codigo As Decimal
                    If Not zDecimales.TryParseRenverel(campos(0), codigo) Then
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20092), i + 1, lineas(i)))
                        End If
                        Continue For

                    ElseIf codigo < 1 Or codigo > 999999999 Then
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20093), i + 1, lineas(i)))
                        End If
                        Continue For
                    End If
                End If
                ' Text fields that are too long are cut to their column width, not rejected. The
                ' line is still imported, and a note is added to the report. The widths are: name
                ' 40, address 40, postal code 10, town 40, province 40, NIF 15, phone 30, fax 30,
                ' e-mail 60.
                If campos(1).Length > 40 Then
                    campos(1) = campos(1).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7863), i + 1, lineas(i)))
                    End If
                End If
                If campos(2).Length > 40 Then
                    campos(2) = campos(2).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7866), i + 1, lineas(i)))
                    End If
                End If
                ' The postal code is truncated before the town lookup further down, so both the
                ' lookup and any new town use the truncated value.
                If campos(3).Length > 10 Then
                    campos(3) = campos(3).Substring(0, 10)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7868), i + 1, lineas(i)))
                    End If
                End If
                If campos(4).Length > 40 Then
                    campos(4) = campos(4).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7870), i + 1, lineas(i)))
                    End If
                End If
                If campos(5).Length > 40 Then
                    campos(5) = campos(5).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7872), i + 1, lineas(i)))
                    End If
                End If
                If campos(6).Length > 15 Then
                    campos(6) = campos(6).Substring(0, 15)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7874), i + 1, lineas(i)))
                    End If
                End If
                If campos(7).Length > 30 Then
                    campos(7) = campos(7).Substring(0, 30)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7875), i + 1, lineas(i)))
                    End If
                End If
                If campos(8).Length > 30 Then
                    campos(8) = campos(8).Substring(0, 30)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7876), i + 1, lineas(i)))
                    End If
                End If
                If campos(9).Length > 60 Then
                    campos(9) = campos(9).Substring(0, 60)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7877), i + 1, lineas(i)))
                    End If
                End If
                ' The discount must parse. It is then rounded to two decimals away from zero, and
                ' that rounded value must lie in 0 to 99.99 and is the value stored. For example,
                ' 12.345 becomes 12.35, while 99.995 rounds to 100.00 and the line is rejected.
                Dim dto As Decimal
                If Not zDecimales.TryParseRenverel(campos(10), dto) Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7878), i + 1, lineas(i)))
                    End If
                    Continue For

                Else
                    dto = zDecimales.RoundRenverel(dto, 2, MidpointRounding.AwayFromZero)
                    If dto < 0 Or dto > 99.99 Then
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7879), i + 1, lineas(i)))
                        End If
                        Continue For
                    End If
                End If
                ' The payment form must parse, be a whole number (3.5 fails the Int comparison)
                ' and lie in 1 to 99. The fraction check runs before the range check, so each
                ' failure gets its own report text.
                Dim fp As Decimal
                If Not zDecimales.TryParseRenverel(campos(11), fp) Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7880), i + 1, lineas(i)))
                    End If
                    Continue For
                ElseIf Int(fp) <> fp Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7881), i + 1, lineas(i)))
                    End If
                    Continue For
                ElseIf fp < 1 Or fp > 99 Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7882), i + 1, lineas(i)))
                    End If
                    Continue For
                End If
                ' The flag must be exactly "S" or "N", so the comparison is case-sensitive and "s"
                ' is rejected. Trailing spaces are removed only when this is the last field on the
                ' line.
                If campos(12) <> "S" And campos(12) <> "N" Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7883), i + 1, lineas(i)))
                    End If
                    Continue For
                End If
                ' When the postal code is unknown and creation is allowed, a town is created from
                ' it. The town name is the trimmed town field, or a translated default that
                ' includes the code when that field is blank. A blank postal code skips creation
                ' and lets the line continue. When creation is not allowed, any code missing from
                ' the table rejects the line.
                Dim drPobProv As DsPoblaciones.PoblacionesRow
                drPobProv = dtpo.FindByCodigo(campos(3))
                If drPobProv Is Nothing Then
                    If provCrearCP = True Then
                        If campos(3).Trim <> "" Then
                            btPobProv.Nuevo(campos(3))
                            If campos(4).Trim = "" Then
                                btPobProv.Cabecera.Poblacion = String.Format(Traduc(7830), campos(3))
                            Else
                                btPobProv.Cabecera.Poblacion = campos(4).Trim
                            End If
                            btPobProv.RellenaNulosCabecera()
                            ' If the new town cannot be saved, the supplier line is reported and
                            ' skipped.
                            If btPobProv.Grabar(False, True, True, True) Then
                                ' Only Codigo is set on the cached row, because the table serves
                                ' only for FindByCodigo. Caching it means a later line with the
                                ' same postal code does not create the town again.
                                drPobProv = dtpo.NewPoblacionesRow
                                drPobProv.Codigo = campos(3)
                                dtpo.AddPoblacionesRow(drPobProv)
                            Else
                                If rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7884), i + 1, lineas(i)))
                                End If
                                Continue For
                            End If
                        End If
                    Else
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7885), i + 1, lineas(i)))
                        End If
                        Continue For
                    End If
                End If
                ' Works like the town step, but keyed by the validated payment-form number. That
                ' number is already known to be 1 to 99, so no blank check is needed. The
                ' description is a translated text formatted with the number.
                Dim drFP As DsFormasDePago.FormasDePagoRow
                drFP = dtfp.FindByCodigo(fp)
                If drFP Is Nothing Then
                    If provCrearFP = True Then
                        btFP.Nuevo(fp)
                        btFP.Datos.Descripcion = String.Format(Traduc(7834), fp.ToString)
                        btFP.RellenaNulosCabecera()
                        If btFP.Grabar(False, True, True, True) Then
                            drFP = dtfp.NewFormasDePagoRow
                            drFP.Codigo = fp
                            dtfp.AddFormasDePagoRow(drFP)
                        Else
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7886), i + 1, lineas(i)))
                            End If
                            Continue For
                        End If
                    Else
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7887), i + 1, lineas(i)))
                        End If
                        Continue For
                    End If
                End If
                ' Existence is judged against the cached table, not the database. If a code
                ' appears twice in the file, the first line adds it to the cache. The second line
                ' then counts as existing, so it is applied only when overwriting is enabled and
                ' is reported as skipped otherwise.
                Dim drwAyPro As DsProveedores.ProveedoresRow
                Dim codprov As Decimal = CDec(campos(0))
                drwAyPro = dsAyPro.FindByCodigo(codprov)
                If drwAyPro IsNot Nothing Then
                    existe = True
                Else
                    existe = False
                End If

                If existe = False Or (existe = True And sobreProveedores = True) Then
                    If existe = False Then
                        ' The new branch fills every header field from the line and then calls
                        ' RellenaNulosCabecera before validating. The code is added to the cache
                        ' as soon as validation passes, before Grabar runs. If the save then
                        ' fails, the code stays cached and later lines with it are treated as
                        ' existing.
                        btProveedores.Nuevo(codprov)
                        btProveedores.Cabecera.Nombre = campos(1)
                        btProveedores.Cabecera.Direccion = campos(2)
                        btProveedores.Cabecera.Codigo_Postal = campos(3)
                        btProveedores.Cabecera.Poblacion = campos(4)
                        btProveedores.Cabecera.Provincia = campos(5)
                        btProveedores.Cabecera.Nif = campos(6)
                        btProveedores.Cabecera.Telefono = campos(7)
                        btProveedores.Cabecera.Fax = campos(8)
                        btProveedores.Cabecera.E_Mail = campos(9)
                        btProveedores.Cabecera.Dto_Factura = dto
                        btProveedores.Cabecera.Forma_Pago = fp
                        ' Any value other than "S" here can only be "N", because the flag was
                        ' checked above.
                        If campos(12) = "S" Then
                            btProveedores.Cabecera.Recargo_Equivalencia = True
                        Else
                            btProveedores.Cabecera.Recargo_Equivalencia = False
                        End If
                        btProveedores.RellenaNulosCabecera()
                        errores = btProveedores.ListaErroresValidacion
                        If errores.Length = 0 Then
                            drAyPro = dsAyPro.NewProveedoresRow
                            drAyPro.Codigo = codprov
                            dsAyPro.AddProveedoresRow(drAyPro)
                        Else
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7891), i + 1, campos(0), errores, lineas(i)))
                            End If
                        End If
                    Else
                        ' The existing supplier is loaded first, so any field the file does not
                        ' carry keeps its stored value. Only the imported fields are overwritten.
                        btProveedores.Leer(codprov)
                        btProveedores.Cabecera.Nombre = campos(1)
                        btProveedores.Cabecera.Direccion = campos(2)
                        btProveedores.Cabecera.Codigo_Postal = campos(3)
                        btProveedores.Cabecera.Poblacion = campos(4)
                        btProveedores.Cabecera.Provincia = campos(5)
                        btProveedores.Cabecera.Nif = campos(6)
                        btProveedores.Cabecera.Telefono = campos(7)
                        btProveedores.Cabecera.Fax = campos(8)
                        btProveedores.Cabecera.E_Mail = campos(9)
                        btProveedores.Cabecera.Dto_Factura = dto
                        btProveedores.Cabecera.Forma_Pago = fp
                        If campos(12) = "S" Then
                            btProveedores.Cabecera.Recargo_Equivalencia = True
                        Else
                            btProveedores.Cabecera.Recargo_Equivalencia = False
                        End If
                        errores = btProveedores.ListaErroresValidacion
                        If errores.Length > 0 Then
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7891), i + 1, campos(0), errores, lineas(i)))
                            End If
                        End If
                    End If
                    ' A save is attempted only when validation returned an empty list. A failed
                    ' save is reported with the supplier code and the original line text.
                    If errores = "" Then
                        If btProveedores.Grabar(False, True, True, True) = False Then
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7900), i + 1, campos(0), lineas(i)))
                            End If
                        End If
                    End If

                Else
                    ' The supplier already exists and overwriting is disabled, so the line is
                    ' reported as not imported.
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7905), i + 1, campos(0), lineas(i)))
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the waiter file named by ditr.FicheroCamareros, following the same flow as
    ''' ImportSuppliers without the payment-form step. A line needs 9 fields in this order: code,
    ''' name, address, postal code, town, NIF, landline, mobile and e-mail.
    ''' </summary>
    Public Shared Sub ImportWaiters(ByVal ditr As DsImportaciones.DTImportRow, ByVal aUnProcesoDiario As Boolean)

        Dim rapport As Boolean = ditr.Rapport
        Dim ficheroRapport As String = ditr.FicheroRapport
        Dim sobreCamareros As Boolean = ditr.SobreCamareros
        Dim camCrearCP As Boolean = ditr.CamCrearCP
        Dim ficheroCamareros As String = ditr.FicheroCamareros
        Dim separador As String = ResolveSeparator(ditr.Separador)

        ' When the file does not exist the routine ends without logging anything.
        If My.Computer.FileSystem.FileExists(ficheroCamareros) Then
            Dim existe As Boolean
            Dim errores As String

            If rapport Then
                EventLogger.WriteLog(ficheroRapport, aUnProcesoDiario)
            End If

            ' The waiter and town tables are filled once and then serve only as in-memory
            ' existence indexes for FindByCodigo.
            Dim dsAyCam As New DsCamareros.CamarerosDataTable
            Dim taAyCam As New zTableAdapter
            Dim drAyCam As DsCamareros.CamarerosRow
            Dim btCamareros As New EmployeeMaintenance(False, False)

            Dim taPob As New zTableAdapter
            Dim dsPob As New DsPoblaciones.PoblacionesDataTable
            Dim btPob As New PopulationRecord
            taAyCam.Fill(dsAyCam, "Codigo", "Camareros", "", "Codigo", True, True, "")
            taPob.Fill(dsPob, "Codigo", "Poblaciones", "", "Codigo", True, True, "")

            Dim contenido As String
            Try
                ' On a read failure, the file name is reported and nothing is imported.
                contenido = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ficheroCamareros, 1252)
            Catch ex As Exception
                If rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7907), ficheroCamareros))
                End If
                Exit Sub
            End Try

            ' Split on CRLF only, as for suppliers. Blank and whitespace-only lines are skipped
            ' below.
            Dim lineas() As String = Split(contenido, vbCrLf)
            For i As Integer = 0 To lineas.GetUpperBound(0)

                Application.DoEvents()

                Dim cmrs As String = lineas(i).Trim
                If cmrs = "" Then Continue For
                Dim campos() As String = Split(cmrs, separador)

                ' At least 9 fields are needed (upper bound 8). Extra fields are ignored.
                If campos.GetUpperBound(0) < 8 Then
                    'Si faltan campos no se importa el camarero
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7908), i + 1, lineas(i)))
                    End If
                    Continue For
                End If

                ' The code must be 1 to 6 characters and accepted by IsNumericoPuro. Only then
                ' does CDec convert it, and the value must be above 0. For example, "000000"
                ' passes the first two checks but converts to 0 and is rejected. Six characters
                ' cap the code at 999999.
                If campos(0).Length < 1 OrElse campos(0).Length > 6 Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7909), i + 1, lineas(i)))
                    End If
                    Continue For
                ElseIf Not zRutinas.IsNumericoPuro(campos(0)) Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7911), i + 1, lineas(i)))
                    End If
                    Continue For
                ElseIf CDec(campos(0)) <= 0 Then
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(20094), i + 1, lineas(i)))
                    End If
                    Continue For
                End If

                ' Over-long text is truncated and noted in the report, and the line is still
                ' imported. The widths are: name 40, address 40, postal code 10, town 40, NIF 15,
                ' landline 15, mobile 15, e-mail 60.
                If campos(1).Length > 40 Then
                    campos(1) = campos(1).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7912), i + 1, lineas(i)))
                    End If
                End If
                If campos(2).Length > 40 Then
                    campos(2) = campos(2).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7913), i + 1, lineas(i)))
                    End If
                End If
                If campos(3).Length > 10 Then
                    campos(3) = campos(3).Substring(0, 10)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7914), i + 1, lineas(i)))
                    End If
                End If
                If campos(4).Length > 40 Then
                    campos(4) = campos(4).Substring(0, 40)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7915), i + 1, lineas(i)))
                    End If
                End If
                If campos(5).Length > 15 Then
                    campos(5) = campos(5).Substring(0, 15)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7916), i + 1, lineas(i)))
                    End If
                End If
                If campos(6).Length > 15 Then
                    campos(6) = campos(6).Substring(0, 15)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7917), i + 1, lineas(i)))
                    End If
                End If
                If campos(7).Length > 15 Then
                    campos(7) = campos(7).Substring(0, 15)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7918), i + 1, lineas(i)))
                    End If
                End If
                If campos(8).Length > 60 Then
                    campos(8) = campos(8).Substring(0, 60)
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7919), i + 1, lineas(i)))
                    End If
                End If
                ' Same town handling as for suppliers, controlled by CamCrearCP. A new town is
                ' cached so later lines reuse it, and a blank postal code continues only when
                ' creation is enabled.
                Dim drPob As DsPoblaciones.PoblacionesRow
                drPob = dsPob.FindByCodigo(campos(3))
                If drPob Is Nothing Then
                    If camCrearCP = True Then
                        If campos(3).Trim <> "" Then
                            btPob.Nuevo(campos(3))
                            If campos(4).Trim = "" Then
                                btPob.Cabecera.Poblacion = String.Format(Traduc(7830), campos(3))
                            Else
                                btPob.Cabecera.Poblacion = campos(4).Trim
                            End If
                            btPob.RellenaNulosCabecera()
                            If btPob.Grabar(False, True, True, True) Then
                                drPob = dsPob.NewPoblacionesRow
                                drPob.Codigo = campos(3)
                                dsPob.AddPoblacionesRow(drPob)
                            Else
                                If rapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7920), i + 1, lineas(i)))
                                End If
                                Continue For
                            End If
                        End If
                    Else
                        If rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7921), i + 1, lineas(i)))
                        End If
                        Continue For
                    End If
                End If
                ' As with suppliers, a code repeated in the file counts as existing from its
                ' second line on, because the first line adds it to the cache.
                Dim drwAyCam As DsCamareros.CamarerosRow
                Dim codcam As Decimal = CDec(campos(0))
                drwAyCam = dsAyCam.FindByCodigo(codcam)
                If drwAyCam IsNot Nothing Then
                    existe = True
                Else
                    existe = False
                End If
                If existe = False Or (existe = True And sobreCamareros = True) Then
                    If existe = False Then
                        btCamareros.Nuevo(codcam)
                        btCamareros.EmployeeRow.Nombre = campos(1)
                        btCamareros.EmployeeRow.Direccion = campos(2)
                        btCamareros.EmployeeRow.Codigo_Postal = campos(3)
                        btCamareros.EmployeeRow.Poblacion = campos(4)
                        btCamareros.EmployeeRow.Nif = campos(5)
                        btCamareros.EmployeeRow.Tel_Fijo = campos(6)
                        btCamareros.EmployeeRow.Tel_Movil = campos(7)
                        btCamareros.EmployeeRow.E_Mail = campos(8)
                        ' Only new waiters get employee type 1 and drawer printer 0. The update
                        ' branch leaves these values as Leer loaded them.
                        btCamareros.EmployeeRow.Tipo_Empleado = 1
                        btCamareros.EmployeeRow.Impresora_Cajon = 0

                        btCamareros.RellenaNulosCabecera()
                        errores = btCamareros.ListaErroresValidacion
                        ' The code is cached once validation passes, before the save. A save
                        ' failure below does not remove it from the cache.
                        If errores.Length = 0 Then
                            drAyCam = dsAyCam.NewCamarerosRow
                            drAyCam.Codigo = codcam
                            dsAyCam.AddCamarerosRow(drAyCam)
                        Else
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7922), i + 1, campos(0), errores, lineas(i)))
                            End If
                        End If
                    Else
                        ' The stored waiter is read first, so only the eight imported text fields
                        ' are replaced.
                        btCamareros.Leer(codcam)
                        btCamareros.EmployeeRow.Nombre = campos(1)
                        btCamareros.EmployeeRow.Direccion = campos(2)
                        btCamareros.EmployeeRow.Codigo_Postal = campos(3)
                        btCamareros.EmployeeRow.Poblacion = campos(4)
                        btCamareros.EmployeeRow.Nif = campos(5)
                        btCamareros.EmployeeRow.Tel_Fijo = campos(6)
                        btCamareros.EmployeeRow.Tel_Movil = campos(7)
                        btCamareros.EmployeeRow.E_Mail = campos(8)
                        errores = btCamareros.ListaErroresValidacion
                        If errores.Length > 0 Then
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7922), i + 1, campos(0), errores, lineas(i)))
                            End If
                        End If
                    End If
                    ' A save is attempted only after validation passed. A failed save is reported
                    ' with the waiter code.
                    If errores = "" Then
                        If btCamareros.Grabar(False, True, True, True) = False Then
                            If rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7923), i + 1, campos(0), lineas(i)))
                            End If
                        End If
                    End If

                Else
                    ' The waiter already exists and overwriting is disabled, so the line is
                    ' reported as not imported.
                    If rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7924), i + 1, campos(0), lineas(i)))
                    End If
                End If
            Next
        End If

    End Sub

End Class
