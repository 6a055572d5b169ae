' Imports two kinds of delimited text file, customers and customer points, into the application's
' tables. Each import reads its options from a DTImportRow and checks that the file exists. It
' reads the whole file with code page 1252, splits it on CRLF and walks the lines in order,
' skipping blank ones. Every rejected or adjusted line is reported with its 1-based line number
' when reporting is on. Lookup tables are loaded into memory before the loop and grow as rows are
' created, so a later line sees what an earlier line created. The points import also writes its
' three tables back after every line.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zRutinas
Imports CapaUtil.zDecimales
Imports CapaUtil.zInterCU
Imports System.Windows.Forms
Imports Traducs.Traducs

Partial Public Class ArticleImporter2

#Region "otros"


    ''' <summary>
    ''' Reads a delimited customer file. Each line has its customer code and street code checked and
    ''' its text fields cut to column size, and the town and street must exist or be created. The
    ''' customer is then inserted or, when SobreClientesSDO is set, updated. Rejected lines are
    ''' reported with their 1-based line number and text, and blank lines count toward that number.
    ''' </summary>
    Public Shared Sub ImportSdoCustomers(ByVal dr As DsImportaciones.DTImportRow,
                                         ByVal c As Boolean)

        ' The options are copied from the import row once, and conRapport gates the report lines
        ' written below.
        Dim conRapport As Boolean
        Dim ficheroRapport As String
        Dim actualizarExistentes As Boolean
        Dim crearCalle As Boolean
        Dim crearCP As Boolean
        Dim ficheroClientes As String
        Dim separador As String
        Dim linea As String

        ' contenido holds the whole file, lineas holds its CRLF-separated lines and campos holds
        ' the fields of the line being processed.
        Dim contenido As String
        Dim lineas() As String
        Dim campos() As String
        ' z is the zero-based index into lineas, so reports show z + 1 as the line number.
        Dim z As Integer

        Dim existe As Boolean

        conRapport = dr.Rapport
        ficheroRapport = dr.FicheroRapport

        ' When this is false, a customer code already present in Clientes_SDO is reported and
        ' skipped instead of overwritten.
        actualizarExistentes = dr.SobreClientesSDO

        ' These two flags decide whether a missing street or town is created or causes the line to
        ' be rejected.
        crearCalle = dr.ClientesSDOCrearCalle
        crearCP = dr.ClientesSDOCrearCP

        ficheroClientes = dr.FicheroClientesSDO
        ' The separator is passed to Split as a whole string, so a multi-character separator acts
        ' as one delimiter.
        separador = ResolveSeparator(dr.Separador)

        ' A missing file ends the sub without any report, because reporting only starts inside
        ' this branch.
        If My.Computer.FileSystem.FileExists(ficheroClientes) Then

            ' codCalle and codClienteLeido are filled by TryParseRenverel, while codCliente is
            ' converted from the raw field text further down.
            Dim codCalle As Decimal
            Dim codCliente As Decimal
            Dim codClienteLeido As Decimal

            ' Reporting starts before the file is read, so a read failure below can still be
            ' reported.
            If conRapport Then
                EventLogger.WriteLog(ficheroRapport, c)
            End If

            Dim dTClientes_SDO As New DsClientesSDO.Clientes_SDODataTable
            Dim ta_Clientes_SDO As New zTableAdapter
            ' This table acts only as an in-memory index of existing customer codes. It is
            ' searched with FindByCodigo and extended as customers are inserted.
            ta_Clientes_SDO.Fill(dTClientes_SDO, "Codigo", "Clientes_SDO", "", "Codigo", True, True, "")

            Dim drNew As DsClientesSDO.Clientes_SDORow
            ' One ClientEditor is reused for every line. Each line calls Nuevo or Leer on it
            ' before filling its fields.
            Dim cliente As New ClientEditor
            ' This is set only in the insert and update branches and is read right after them to
            ' decide whether Grabar runs.
            Dim erroresValidacion As String

            'Poblaciones
            Dim ta_Poblaciones As New zTableAdapter
            Dim dtPoblaciones As New DsPoblaciones.PoblacionesDataTable
            ' Towns are indexed by postal code. Towns created during the run are added here so
            ' later lines find them.
            ta_Poblaciones.Fill(dtPoblaciones, "Codigo", "Poblaciones", "", "Codigo", True, True, "")

            Dim drPoblacion As DsPoblaciones.PoblacionesRow
            Dim Poblacion As New PopulationRecord

            'Calles
            Dim ta_Calles As New zTableAdapter
            Dim dtCalles As New DsCalles.CallesDataTable
            ' Streets are indexed by their numeric code and grow the same way.
            ta_Calles.Fill(dtCalles, "Codigo", "Calles", "", "Codigo", True, True, "")

            Dim drCalle As DsCalles.CallesRow
            Dim calle As New StreetRecord

            'Zonas
            Dim ta_Zonas As New zTableAdapter
            Dim dtZonas As New DsZonas.ZonasDataTable
            ' Zones are loaded only because a created street needs zone 1 to exist.
            ta_Zonas.Fill(dtZonas, "Codigo", "Zonas", "", "Codigo", True, True, "")

            Dim drZona As DsZonas.ZonasRow
            Dim zona As New ZoneRecord

            Try
                ' Any exception while reading ends the whole import after one report line that
                ' names the file.
                contenido = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ficheroClientes, 1252)

            Catch ex As Exception

                If conRapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7925), ficheroClientes))
                End If

                Exit Sub

            End Try

            ' A final CRLF yields an empty last element, which the blank-line test skips. A file
            ' that uses LF alone arrives as a single line.
            lineas = Split(contenido, vbCrLf)

            For z = 0 To lineas.GetUpperBound(0)

                ' DoEvents lets the form process its messages between lines during a long import.
                Application.DoEvents()

                ' The trimmed text is split, but reports quote the untrimmed line lineas(z).
                linea = lineas(z).Trim

                ' Whitespace-only lines are skipped too, but they still count toward the reported
                ' line number.
                If linea <> "" Then

                    ' Fields are not trimmed one by one, so spaces around a separator stay inside
                    ' the fields and count toward their lengths.
                    campos = Split(linea, separador)

                    ' At least ten fields (indices 0 to 9) are required and any extra fields are
                    ' ignored. A line with nine fields has upper bound 8 and is rejected.
                    If campos.GetUpperBound(0) < 9 Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7926), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If
                    ' campos(0)


                    If campos(0).Length < 1 OrElse campos(0).Length > 6 Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7927), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' The customer code must pass, in order, a length of 1 to 6 characters,
                    ' IsNumericoPuro, TryParseRenverel and a range of 1 to 999999. Each check has
                    ' its own message and skips the line.
                    If Not IsNumericoPuro(campos(0)) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7928), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    If Not TryParseRenverel(campos(0), codClienteLeido) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20090), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' Within six characters, this range check is what turns away a code that
                    ' parses to 0.
                    If codClienteLeido < 1 Or codClienteLeido > 999999 Then
                        'clientes entre 1 y 999999

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20091), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' campos(1)
                    If campos(1).Length > 40 Then
                        ' Truncation keeps the line. The report shows the original untrimmed line,
                        ' not the shortened field.
                        campos(1) = campos(1).Substring(0, 40)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7929), z + 1, lineas(z)))
                        End If

                    End If

                    ' campos(2)
                    If campos(2).Length < 1 OrElse campos(2).Length > 6 Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7930), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' The street code gets the same length and numeric checks as the customer code
                    ' but no range check. Both parse failures use the same message.
                    If Not IsNumericoPuro(campos(2)) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7931), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    If Not TryParseRenverel(campos(2), codCalle) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7931), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' campos(3)
                    If campos(3).Length > 40 Then
                        ' The address is cut to 40 like the name. Each truncation below is
                        ' reported but never rejects the line.
                        campos(3) = campos(3).Substring(0, 40)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7932), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(4)
                    If campos(4).Length > 20 Then
                        campos(4) = campos(4).Substring(0, 20)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7933), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(5)
                    If campos(5).Length > 10 Then
                        ' The postal code is cut to 10 before it is used as the town key, so a
                        ' longer code is looked up and created under its first 10 characters.
                        campos(5) = campos(5).Substring(0, 10)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7934), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(6)
                    If campos(6).Length > 40 Then
                        campos(6) = campos(6).Substring(0, 40)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7935), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(7)
                    If campos(7).Length > 15 Then
                        ' The fixed phone, mobile phone and tax id below are each cut to 15.
                        campos(7) = campos(7).Substring(0, 15)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7936), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(8)
                    If campos(8).Length > 15 Then
                        campos(8) = campos(8).Substring(0, 15)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7937), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(9)
                    If campos(9).Length > 15 Then
                        campos(9) = campos(9).Substring(0, 15)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7938), z + 1, lineas(z)))
                        End If
                    End If

                    '#Poblacion

                    drPoblacion = dtPoblaciones.FindByCodigo(campos(5))

                    ' The town lookup uses the postal code string itself, not a parsed number.
                    If drPoblacion Is Nothing Then
                        If crearCP Then
                            ' With crearCP set but a blank postal code, nothing is created and the
                            ' line goes on to the street step with no town row.
                            If campos(5).Trim <> "" Then
                                'no existe poblacion, la creamos
                                Poblacion.Nuevo(campos(5))
                                If campos(6).Trim = "" Then 'poblacion
                                    ' With no town name in the file, the created town is named by
                                    ' formatting message 7830 with the postal code.
                                    Poblacion.Cabecera.Poblacion = String.Format(Traduc(7830), campos(5))
                                Else
                                    Poblacion.Cabecera.Poblacion = campos(6)
                                End If
                                Poblacion.RellenaNulosCabecera()
                                ' The code is added to dtPoblaciones only after Grabar succeeds,
                                ' so a later line with the same postal code reuses it. On failure
                                ' the line is skipped.
                                If Poblacion.Grabar(False, True, True, True) Then
                                    drPoblacion = dtPoblaciones.NewPoblacionesRow
                                    ' Only Codigo is set, because the table is used just for
                                    ' lookups by code.
                                    drPoblacion.Codigo = campos(5)
                                    dtPoblaciones.AddPoblacionesRow(drPoblacion)
                                Else
                                    If conRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traduc(7939), z + 1, lineas(z)))
                                    End If
                                    Continue For
                                End If
                            End If
                        Else
                            'falta la poblacion
                            If conRapport Then
                                ' Without crearCP, a postal code that is not in the table rejects
                                ' the line.
                                EventLogger.WriteRapportLine(String.Format(Traduc(7940), z + 1, lineas(z)))
                            End If
                            Continue For
                        End If
                    End If


                    '#Calle 

                    drCalle = dtCalles.FindByCodigo(codCalle)

                    ' The street is looked up by the parsed street code, which is independent of
                    ' the town found above.
                    If drCalle Is Nothing Then
                        If crearCalle Then
                            'no existe, la creamos
                            calle.Nuevo(codCalle)
                            ' A new street takes its postal code, town and street name from this
                            ' line.
                            calle.Cabecera.Codigo_Postal = campos(5)
                            calle.Cabecera.Poblacion = campos(6)
                            calle.Cabecera.Nombre_Calle = campos(3)

                            ' Every created street goes into zone 1. That zone is created once,
                            ' with description Traduc(7941), the first time it is missing, and is
                            ' then recorded in dtZonas.
                            drZona = dtZonas.FindByCodigo(1)
                            If drZona Is Nothing Then
                                zona.Nuevo(1)
                                zona.Cabecera.Descripcion = Traduc(7941)
                                zona.RellenaNulosCabecera()

                                'grabar
                                If zona.Grabar(False, True, True, True) Then
                                    drZona = dtZonas.NewZonasRow
                                    drZona.Codigo = 1
                                    dtZonas.AddZonasRow(drZona)
                                Else
                                    If conRapport Then
                                        ' A zone failure reports the same message as a street
                                        ' failure and skips the line.
                                        EventLogger.WriteRapportLine(String.Format(Traduc(7942), z + 1, lineas(z)))
                                    End If
                                    Continue For
                                End If

                            End If

                            calle.Cabecera.Codigo_Zona = 1
                            calle.RellenaNulosCabecera()

                            ' As with towns, the street code joins dtCalles only after a
                            ' successful Grabar.
                            If calle.Grabar(False, True, True, True) Then
                                drCalle = dtCalles.NewCallesRow
                                drCalle.Codigo = codCalle
                                dtCalles.AddCallesRow(drCalle)
                            Else
                                If conRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7942), z + 1, lineas(z)))
                                End If
                                Continue For
                            End If
                        Else
                            'falta la calle
                            If conRapport Then
                                ' Without crearCalle, an unknown street code rejects the line.
                                EventLogger.WriteRapportLine(String.Format(Traduc(7943), z + 1, lineas(z)))
                            End If
                            Continue For
                        End If
                    End If


                    '#Clientes

                    codCliente = campos(0)
                    ' codCliente comes from an implicit string-to-Decimal conversion of campos(0),
                    ' not from codClienteLeido.
                    drNew = dTClientes_SDO.FindByCodigo(codCliente)

                    If Not drNew Is Nothing Then
                        existe = True
                    Else
                        existe = False
                    End If

                    ' New codes are always inserted. Existing ones are updated only when
                    ' actualizarExistentes is set; otherwise they are reported and left as they are.
                    If Not existe Or (existe And actualizarExistentes) Then 'si existe ya y marcado sobre existentes actualizamos

                        'insert
                        If Not existe Then
                            ' nuevo
                            cliente.Nuevo(codCliente)

                            ' The shipping fields repeat the main address and phones. Sales and
                            ' last-consumption counters start at zero, with zSQL.FechaMinima as
                            ' the date.
                            cliente.Registro.Nombre = campos(1)
                            cliente.Registro.Nombre_Fiscal_Largo = ""
                            cliente.Registro.Codigo_Calle = codCalle
                            cliente.Registro.Direccion = campos(3)
                            cliente.Registro.Numero = campos(4)
                            cliente.Registro.Codigo_Postal = campos(5)
                            cliente.Registro.Poblacion = campos(6)
                            cliente.Registro.Tel_Fijo = campos(7)
                            cliente.Registro.Tel_Movil = campos(8)
                            cliente.Registro.Nif = campos(9)
                            cliente.Registro.Notas = ""
                            cliente.Registro.Codigo_Calle_Envio = codCalle
                            cliente.Registro.Direccion_Envio = campos(3)
                            cliente.Registro.Numero_Envio = campos(4)
                            cliente.Registro.Codigo_Postal_Envio = campos(5)
                            cliente.Registro.Poblacion_Envio = campos(6)
                            cliente.Registro.Tel_Fijo_Envio = campos(7)
                            cliente.Registro.Tel_Movil_Envio = campos(8)
                            cliente.Registro.Entrega_Cliente = 0

                            cliente.Registro.Nota_Ultimo_Pedido1 = ""
                            cliente.Registro.Nota_Ultimo_Pedido2 = ""
                            cliente.Registro.Nota_Ultimo_Pedido3 = ""
                            cliente.Registro.Nota_Ultimo_Pedido4 = ""
                            cliente.Registro.Tipo_Ultimo_Consumo = 0
                            cliente.Registro.Numero_Ultimo_Consumo = 0
                            cliente.Registro.Terminal_Ultimo_Consumo = 0
                            cliente.Registro.Serie_Ultimo_Consumo = ""
                            cliente.Registro.Fecha_Ultimo_Consumo = zSQL.FechaMinima()
                            cliente.Registro.Importe_Ultimo_Consumo = 0
                            cliente.Registro.Total_Ventas_Mes = 0
                            cliente.Registro.Numero_Ventas_Mes = 0
                            cliente.Registro.Mes_Ventas = 0
                            cliente.Registro.Total_Ventas_Anyo = 0
                            cliente.Registro.Numero_Ventas_Anyo = 0
                            cliente.Registro.Anyo_Ventas = 0
                            cliente.Registro.Total_Ventas = 0
                            cliente.Registro.Numero_Ventas = 0
                            cliente.Registro.E_Mail = ""
                            cliente.Registro.Enviar_Documentacion_Email = 0
                            cliente.Registro.Codigo_Pulsera = ""

                            cliente.Registro.TipoDocumento_Cliente = 1
                            cliente.Registro.CodigoPaisResidencia_Cliente = 0

                            ' Only the insert branch calls this. The update branch goes straight
                            ' to validation.
                            cliente.RellenaNulosCabecera()

                            'grabar
                            erroresValidacion = cliente.ListaErroresValidacion
                            ' The code is added to the in-memory index before Grabar runs below.
                            ' It stays there even if Grabar then fails, so a later line with the
                            ' same code takes the update branch.
                            If erroresValidacion.Length = 0 Then
                                drNew = dTClientes_SDO.NewClientes_SDORow
                                drNew.Codigo = codCliente

                                dTClientes_SDO.AddClientes_SDORow(drNew)
                            Else
                                If conRapport Then
                                    ' This report carries four values: line number, customer code,
                                    ' the validation text and the original line.
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7944), z + 1, campos(0), erroresValidacion, lineas(z)))
                                End If
                            End If

                        Else
                            ' actualizar
                            cliente.Leer(codCliente)

                            ' An update overwrites every imported field. It also resets notes,
                            ' e-mail, counters and last-consumption data to the same values an
                            ' insert would use.
                            cliente.Registro.Nombre = campos(1)
                            cliente.Registro.Nombre_Fiscal_Largo = ""
                            cliente.Registro.Codigo_Calle = codCalle
                            cliente.Registro.Direccion = campos(3)
                            cliente.Registro.Numero = campos(4)
                            cliente.Registro.Codigo_Postal = campos(5)
                            cliente.Registro.Poblacion = campos(6)
                            cliente.Registro.Tel_Fijo = campos(7)
                            cliente.Registro.Tel_Movil = campos(8)
                            cliente.Registro.Nif = campos(9)
                            cliente.Registro.Notas = ""
                            cliente.Registro.Codigo_Calle_Envio = codCalle
                            cliente.Registro.Direccion_Envio = campos(3)
                            cliente.Registro.Numero_Envio = campos(4)
                            cliente.Registro.Codigo_Postal_Envio = campos(5)
                            cliente.Registro.Poblacion_Envio = campos(6)
                            cliente.Registro.Tel_Fijo_Envio = campos(7)
                            cliente.Registro.Tel_Movil_Envio = campos(8)
                            cliente.Registro.Entrega_Cliente = 0

                            cliente.Registro.Nota_Ultimo_Pedido1 = ""
                            cliente.Registro.Nota_Ultimo_Pedido2 = ""
                            cliente.Registro.Nota_Ultimo_Pedido3 = ""
                            cliente.Registro.Nota_Ultimo_Pedido4 = ""
                            cliente.Registro.Tipo_Ultimo_Consumo = 0
                            cliente.Registro.Numero_Ultimo_Consumo = 0
                            cliente.Registro.Serie_Ultimo_Consumo = ""
                            cliente.Registro.Terminal_Ultimo_Consumo = 0
                            cliente.Registro.Fecha_Ultimo_Consumo = zSQL.FechaMinima()
                            cliente.Registro.Importe_Ultimo_Consumo = 0
                            cliente.Registro.Total_Ventas_Mes = 0
                            cliente.Registro.Numero_Ventas_Mes = 0
                            cliente.Registro.Mes_Ventas = 0
                            cliente.Registro.Total_Ventas_Anyo = 0
                            cliente.Registro.Numero_Ventas_Anyo = 0
                            cliente.Registro.Anyo_Ventas = 0
                            cliente.Registro.Total_Ventas = 0
                            cliente.Registro.Numero_Ventas = 0
                            cliente.Registro.E_Mail = ""
                            cliente.Registro.Enviar_Documentacion_Email = 0
                            cliente.Registro.Codigo_Pulsera = ""
                            cliente.Registro.TipoDocumento_Cliente = 1
                            cliente.Registro.CodigoPaisResidencia_Cliente = 0

                            'grabar
                            erroresValidacion = cliente.ListaErroresValidacion
                            ' In the update branch a validation error only produces a report, and
                            ' the Grabar check below then skips saving.
                            If erroresValidacion.Length > 0 Then
                                If conRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7944), z + 1, campos(0), erroresValidacion, lineas(z)))
                                End If

                            End If
                        End If

                        ' Grabar is shared by both branches and runs only when validation returned
                        ' an empty string.
                        If erroresValidacion = "" Then
                            If Not cliente.Grabar(False, True, True, True) Then

                                If conRapport Then
                                    ' A save failure is reported but leaves the code in
                                    ' dTClientes_SDO if it was just inserted there.
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7946), z + 1, campos(0), lineas(z)))
                                End If
                            End If
                        End If

                    Else

                        If conRapport Then
                            ' An existing code without the update option is reported and the
                            ' stored customer is left unchanged.
                            EventLogger.WriteRapportLine(String.Format(Traduc(7948), z + 1, campos(0), lineas(z)))
                        End If

                    End If

                End If
            Next

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Imports points from lines holding a customer code, a reason and a points value. Each
    ''' accepted line creates or changes the customer's points row and adds one manual-points row
    ''' and one history row for each matching points row. The customer must exist in the customer
    ''' table. All three points tables are written back after every file line.
    ''' </summary>
    Public Shared Sub ImportCustomerPoints(ByVal dr As DsImportaciones.DTImportRow,
                                           ByVal c As Boolean)

        Dim inst As New ImportSession

        Dim conRapport As Boolean
        Dim ficheroRapport As String
        ' Replacing totals also requires the lock and in-use checks below, while adding to them
        ' does not.
        Dim sustituirPuntos As Boolean
        Dim ficheroPuntos As String
        Dim separador As String
        Dim cadenaConexion As String

        Dim puntos As Decimal
        Dim contenido As String

        Dim linea As String
        Dim lineas() As String
        Dim campos() As String
        Dim z As Integer

        Dim existe As Boolean
        Dim bloqueado As Boolean

        conRapport = dr.Rapport
        ficheroRapport = dr.FicheroRapport

        sustituirPuntos = dr.SobrePuntos

        ficheroPuntos = dr.FicheroPuntos

        separador = ResolveSeparator(dr.Separador)

        If My.Computer.FileSystem.FileExists(ficheroPuntos) Then

            ' While either check reports a block, replacing is refused. The message box is shown
            ' even without reporting, and the sub ends before reporting starts.
            If sustituirPuntos Then
                If ImportLockChecker.IsLocked() Then
                    bloqueado = True
                End If
                If CustomerMaintenance.IsInUse() Then
                    bloqueado = True
                End If
                If bloqueado Then
                    MessageBoxOk(Traduc(21119), MessageBoxIcon.Hand, zMsgBox.EstiloBasico.Medio, 0, False)
                    Exit Sub
                End If
            End If

            If conRapport Then
                EventLogger.WriteLog(ficheroRapport, c)
            End If

            Dim dTPuntos_Clientes As New DsPuntos_Clientes.Puntos_ClientesDataTable
            Dim drPuntos_Clientes As DsPuntos_Clientes.Puntos_ClientesRow
            Dim dTPuntos_Historico As New DsPuntos_Historico.Puntos_HistoricoDataTable
            Dim drPuntos_Historico As DsPuntos_Historico.Puntos_HistoricoRow
            Dim dTPuntos_Manuales As New DsPuntosManuales.Puntos_ManualesDataTable
            Dim drPuntos_Manuales As DsPuntosManuales.Puntos_ManualesRow

            ' -1 means the highest manual code has not been read yet. maxNlinea, by contrast, is
            ' read again for every row.
            Dim ultimoCodigoManual As Integer = -1
            Dim maxNlinea As Integer = -1
            Dim sql As String
            Dim cod As Decimal
            Dim ta_Puntos_Clientes As zTableAdapter
            Dim ta_Puntos_Historico As zTableAdapter
            Dim ta_Puntos_Manuales As zTableAdapter
            Dim ta_Puntero1 As zTableAdapter
            Dim ta_Puntero2 As zTableAdapter
            Dim valorEscalar As Object = Nothing

            Try
                ' The points tables are loaded only when GetServerPath returns an empty string.
                ' Any other value, or any exception while loading, reports message 7955 and ends
                ' the import.
                Dim rutaServidor As String = AppState.PointsServer.GetServerPath()
                cadenaConexion = AppState.PointsServer.GetConnectionString()
                If rutaServidor = "" Then

                    ta_Puntos_Clientes = New zTableAdapter(cadenaConexion)
                    ta_Puntos_Historico = New zTableAdapter(cadenaConexion)
                    ta_Puntos_Manuales = New zTableAdapter(cadenaConexion)


                    ' All three tables are loaded whole because rows are added to them and written
                    ' back with Update after each line.
                    ta_Puntos_Clientes.Fill(dTPuntos_Clientes, "*", "Puntos_Clientes", "", "Cod_Cliente", True, True, "")
                    ta_Puntos_Historico.Fill(dTPuntos_Historico, "*", "Puntos_Historico", "", "", False, True, "")
                    ta_Puntos_Manuales.Fill(dTPuntos_Manuales, "*", "Puntos_Manuales", "", "", False, True, "")

                    ' Each load is checked through its adapter's ErrorDescripcion, and a failed
                    ' load ends the import before the file is read.
                    If ta_Puntos_Clientes.ErrorDescripcion <> "" OrElse dTPuntos_Clientes Is Nothing Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7952)))
                        End If
                        Exit Sub

                    End If

                    If ta_Puntos_Historico.ErrorDescripcion <> "" OrElse dTPuntos_Historico Is Nothing Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7954)))
                        End If
                        Exit Sub

                    End If

                    If ta_Puntos_Manuales.ErrorDescripcion <> "" OrElse dTPuntos_Manuales Is Nothing Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21120)))
                        End If
                        Exit Sub

                    End If

                Else

                    If conRapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7955)))
                    End If
                    Exit Sub

                End If

            Catch ex As Exception

                If conRapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7955)))
                End If
                Exit Sub

            End Try


            Try
                ' The file is read only after the tables loaded, so a read failure leaves nothing
                ' changed.
                contenido = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(ficheroPuntos, 1252)

            Catch ex As Exception

                If conRapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7958), ficheroPuntos))
                End If

                Exit Sub

            End Try

            ' Two separate adapters on the same connection string run the scalar max queries, one
            ' for each table.
            ta_Puntero1 = New zTableAdapter(cadenaConexion)
            ta_Puntero2 = New zTableAdapter(cadenaConexion)
            lineas = Split(contenido, vbCrLf)

            For z = 0 To lineas.GetUpperBound(0)

                Application.DoEvents()

                ' Blank lines skip all checks but still reach the Update at the end of the loop
                ' body.
                linea = lineas(z).Trim

                If linea <> "" Then
                    campos = Split(linea, separador)

                    ' At least three fields are required: code, reason and points.
                    If campos.GetUpperBound(0) < 2 Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7961), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' campos(0)
                    If campos(0).Length < 1 OrElse campos(0).Length > 6 Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7963), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' Unlike the customer import, the code gets no range check and no
                    ' TryParseRenverel. It is converted implicitly at cod = campos(0).
                    If Not IsNumericoPuro(campos(0)) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7966), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If

                    ' campos(1) truncamos si longitud >  40 ' motivo
                    If campos(1).Length > 40 Then
                        campos(1) = campos(1).Substring(0, 40)
                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21121), z + 1, lineas(z)))
                        End If
                    End If

                    ' campos(2) 
                    If Not TryParseRenverel(campos(2), puntos) Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7971), z + 1, lineas(z)))
                        End If
                        Continue For

                    End If
                    ' cod is converted implicitly from the text and then concatenated into the
                    ' Select filter, so the filter compares against its Decimal string form.
                    cod = campos(0)
                    ' existe is decided from the in-memory table, which already includes rows
                    ' added by earlier lines of this file.
                    If dTPuntos_Clientes.Select("Cod_Cliente=" & cod).Length > 0 Then
                        existe = True
                    Else
                        existe = False
                    End If
                    ' comprobamos que existe el cliente
                    Dim drCliente As DsClientes.ClientesRow
                    ' The customer must exist; otherwise the line is skipped before any points row
                    ' is touched.
                    drCliente = CustomerMaintenance.ObtenerCliente(cod)

                    If drCliente Is Nothing Then

                        If conRapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21122), z + 1, lineas(z)))
                        End If
                        Continue For

                    Else

                        ' existe comes from dTPuntos_Clientes, which gains this row. A second line
                        ' with the same code in one file therefore takes the existing branch
                        ' below.
                        If Not existe Then
                            ' A new points row starts with the file value as its total, whether or
                            ' not sustituirPuntos is set.
                            drPuntos_Clientes = dTPuntos_Clientes.NewPuntos_ClientesRow
                            drPuntos_Clientes.Cod_Cliente = cod
                            drPuntos_Clientes.Nombre = drCliente.Nombre_Comercial
                            drPuntos_Clientes.Total_Puntos = puntos
                            drPuntos_Clientes.Ult_Fecha_Mov_Puntos = Date.Today
                            drPuntos_Clientes.Ult_Terminal = zClsAplicacion.TerminalPorDefecto
                            ' ultimoCodigoManual stays -1 until the first row needs it. After that,
                            ' max(Codigo) has been read once for the run and later codes are counted
                            ' in memory. An empty table (DBNull) starts the count at 0.
                            If ultimoCodigoManual = -1 Then
                                sql = String.Format("Select max(Puntos_Manuales.Codigo) from Puntos_Manuales")
                                valorEscalar = ta_Puntero1.EjecutarEscalar(sql)
                                If IsDBNull(valorEscalar) Then
                                    ultimoCodigoManual = 0
                                Else
                                    ' The scalar result is converted implicitly to Integer.
                                    ultimoCodigoManual = valorEscalar
                                End If
                            End If
                            drPuntos_Manuales = dTPuntos_Manuales.NewPuntos_ManualesRow
                            ultimoCodigoManual = ultimoCodigoManual + 1
                            ' ultimoCodigoManual was already raised by one above, so codes start at
                            ' the stored maximum plus two. With a stored maximum of 10 the first row
                            ' gets 12 and the next 13, and 11 is not used.
                            drPuntos_Manuales.Codigo = ultimoCodigoManual + 1
                            drPuntos_Manuales.Codigo_Cliente = cod
                            drPuntos_Manuales.Fecha = Date.Today
                            drPuntos_Manuales.Motivo = campos(1).Trim
                            drPuntos_Manuales.Puntos = puntos

                            ' Nlinea is numbered per terminal and customer. With a stored maximum
                            ' of 3 for customer 5, the row gets 4, and because Update runs at the
                            ' end of the iteration, a later line for customer 5 reads 4 and gets 5
                            ' if that write succeeded.
                            sql = String.Format("Select max(Puntos_Historico.Nlinea) from Puntos_Historico where Terminal={0} AND Cod_Cliente ={1}", zClsAplicacion.TerminalPorDefecto, cod)
                            valorEscalar = ta_Puntero2.EjecutarEscalar(sql)
                            If IsDBNull(valorEscalar) Then
                                maxNlinea = 0
                            Else
                                maxNlinea = valorEscalar
                            End If
                            drPuntos_Historico = dTPuntos_Historico.NewPuntos_HistoricoRow
                            drPuntos_Historico.Cod_Cliente = cod
                            drPuntos_Historico.Nombre = drCliente.Nombre_Comercial
                            drPuntos_Historico.Fecha = Date.Today
                            drPuntos_Historico.Terminal = zClsAplicacion.TerminalPorDefecto
                            drPuntos_Historico.Puntos = puntos
                            drPuntos_Historico.Nlinea = maxNlinea + 1

                            ' The three Add calls are not atomic. If a later Add throws, rows
                            ' added before it stay in their tables and are still written by
                            ' Update.
                            Try
                                dTPuntos_Clientes.AddPuntos_ClientesRow(drPuntos_Clientes)
                                dTPuntos_Manuales.AddPuntos_ManualesRow(drPuntos_Manuales)
                                dTPuntos_Historico.AddPuntos_HistoricoRow(drPuntos_Historico)

                            Catch ex As Exception

                                If conRapport Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7974), z + 1, lineas(z)))
                                End If

                            End Try

                        Else

                            ' Each matching points row gets its own manual and history rows.
                            For Each drPuntos_Clientes In dTPuntos_Clientes.Select("Cod_Cliente=" & cod)

                                drPuntos_Clientes.Cod_Cliente = cod
                                drPuntos_Clientes.Nombre = drCliente.Nombre_Comercial
                                ' When sustituirPuntos is set, the stored total is replaced by the
                                ' file value; otherwise the file value is added. A stored 50 and a
                                ' file value of 20 give 20 or 70. A new points row always starts at
                                ' the file value.
                                If sustituirPuntos Then
                                    drPuntos_Clientes.Total_Puntos = puntos
                                Else 'if sumamos
                                    drPuntos_Clientes.Total_Puntos = drPuntos_Clientes.Total_Puntos + puntos
                                End If
                                drPuntos_Clientes.Ult_Fecha_Mov_Puntos = Date.Today
                                drPuntos_Clientes.Ult_Terminal = zClsAplicacion.TerminalPorDefecto
                                ' This is the same one-time read as in the new-row branch, and
                                ' both branches share the counter.
                                If ultimoCodigoManual = -1 Then
                                    sql = String.Format("Select max(Puntos_Manuales.Codigo) from Puntos_Manuales")
                                    valorEscalar = ta_Puntero1.EjecutarEscalar(sql)
                                    If IsDBNull(valorEscalar) Then
                                        ultimoCodigoManual = 0
                                    Else
                                        ultimoCodigoManual = valorEscalar
                                    End If
                                End If
                                drPuntos_Manuales = dTPuntos_Manuales.NewPuntos_ManualesRow
                                ultimoCodigoManual = ultimoCodigoManual + 1
                                drPuntos_Manuales.Codigo = ultimoCodigoManual + 1
                                drPuntos_Manuales.Codigo_Cliente = cod
                                drPuntos_Manuales.Fecha = Date.Today
                                drPuntos_Manuales.Motivo = campos(1).Trim
                                drPuntos_Manuales.Puntos = puntos

                                ' The history line number is read from the database again here,
                                ' exactly as in the new-row branch.
                                sql = String.Format("Select max(Puntos_Historico.Nlinea) from Puntos_Historico where Terminal={0} AND Cod_Cliente ={1}", zClsAplicacion.TerminalPorDefecto, cod)
                                valorEscalar = ta_Puntero2.EjecutarEscalar(sql)
                                If IsDBNull(valorEscalar) Then
                                    maxNlinea = 0
                                Else
                                    maxNlinea = valorEscalar
                                End If
                                drPuntos_Historico = dTPuntos_Historico.NewPuntos_HistoricoRow
                                drPuntos_Historico.Cod_Cliente = cod
                                drPuntos_Historico.Nombre = drCliente.Nombre_Comercial
                                drPuntos_Historico.Fecha = Date.Today
                                drPuntos_Historico.Terminal = zClsAplicacion.TerminalPorDefecto
                                drPuntos_Historico.Puntos = puntos
                                drPuntos_Historico.Nlinea = maxNlinea + 1

                                Try
                                    ' The existing branch adds only manual and history rows. The
                                    ' points row is changed in place and written by Update as a
                                    ' modification.
                                    dTPuntos_Manuales.AddPuntos_ManualesRow(drPuntos_Manuales)
                                    dTPuntos_Historico.AddPuntos_HistoricoRow(drPuntos_Historico)
                                Catch ex As Exception
                                    If conRapport Then
                                        EventLogger.WriteRapportLine(String.Format(Traduc(7974), z + 1, lineas(z)))
                                    End If
                                End Try
                            Next

                        End If

                    End If

                End If
                ' Update runs once per loop pass, including for blank and rejected lines, and all
                ' three tables go through ta_Puntos_Clientes. Each accepted line's changes are
                ' therefore written before the next line is read.
                Try
                    ta_Puntos_Clientes.Update(dTPuntos_Clientes, "*", "Puntos_Clientes")
                    ta_Puntos_Clientes.Update(dTPuntos_Manuales, "*", "Puntos_Manuales")
                    ta_Puntos_Clientes.Update(dTPuntos_Historico, "*", "Puntos_Historico")

                    ' An Update failure is detected through ErrorDescripcion and reported with the
                    ' current line number and text.
                    If ta_Puntos_Clientes.ErrorDescripcion <> "" Then

                        ' These two report lines are added without checking conRapport, unlike the
                        ' rest of the method.
                        EventLogger.WriteRapportLine(String.Format(Traduc(7978), z + 1, lineas(z)))

                    End If


                Catch ex As Exception

                    ' An exception from Update gets the same message, and the loop goes on with
                    ' the next line.
                    EventLogger.WriteRapportLine(String.Format(Traduc(7978), z + 1, lineas(z)))

                End Try
            Next

        End If

    End Sub

End Class
