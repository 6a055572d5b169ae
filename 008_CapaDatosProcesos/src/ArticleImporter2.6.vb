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
    ''' customer is then inserted or, when i is set, updated. Rejected lines are reported with their
    ''' 1-based line number and text, and blank lines count toward that number.
    ''' </summary>
    Public Shared Sub ImportSdoCustomers(ByVal dr As DsImportaciones.DTImportRow,
                                         ByVal c As Boolean)

        Dim d As Boolean
        Dim e As String
        Dim i As Boolean
        Dim k As Boolean
        Dim l As Boolean
        Dim p As String
        Dim s As String
        Dim t As String

        Dim v As String
        Dim x() As String
        Dim y() As String
        Dim z As Integer

        Dim dc As Boolean

        d = dr.Rapport
        e = dr.FicheroRapport

        i = dr.SobreClientesSDO

        k = dr.ClientesSDOCrearCalle
        l = dr.ClientesSDOCrearCP

        p = dr.FicheroClientesSDO
        s = ResolveSeparator(dr.Separador)

        ' A missing file ends the method with nothing written, before WriteLog is called.
        If My.Computer.FileSystem.FileExists(p) Then

            Dim dp As Decimal
            Dim codCliente As Decimal
            Dim dz As Decimal

            If d Then
                EventLogger.WriteLog(e, c)
            End If

            Dim dTClientes_SDO As New DsClientesSDO.Clientes_SDODataTable
            Dim ta_Clientes_SDO As New zTableAdapter
            ' The tables are loaded once. Rows created during the run are added to these copies so
            ' later lines find them without another query.
            ta_Clientes_SDO.Fill(dTClientes_SDO, "Codigo", "Clientes_SDO", "", "Codigo", True, True, "")

            Dim drNew As DsClientesSDO.Clientes_SDORow
            Dim cliente As New ClientEditor
            Dim cpoBlo As String

            'Poblaciones
            Dim ta_Poblaciones As New zTableAdapter
            Dim dtPoblaciones As New DsPoblaciones.PoblacionesDataTable
            ta_Poblaciones.Fill(dtPoblaciones, "Codigo", "Poblaciones", "", "Codigo", True, True, "")

            Dim drPoblacion As DsPoblaciones.PoblacionesRow
            Dim Poblacion As New PopulationRecord

            'Calles
            Dim ta_Calles As New zTableAdapter
            Dim dtCalles As New DsCalles.CallesDataTable
            ta_Calles.Fill(dtCalles, "Codigo", "Calles", "", "Codigo", True, True, "")

            Dim drCalle As DsCalles.CallesRow
            Dim calle As New StreetRecord

            'Zonas
            Dim ta_Zonas As New zTableAdapter
            Dim dtZonas As New DsZonas.ZonasDataTable
            ta_Zonas.Fill(dtZonas, "Codigo", "Zonas", "", "Codigo", True, True, "")

            Dim drZona As DsZonas.ZonasRow
            Dim zona As New ZoneRecord

            Try
                ' The file is read with code page 1252. A read failure is reported and ends the
                ' import.
                v = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(p, 1252)

            Catch ex As Exception

                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7925), p))
                End If

                Exit Sub

            End Try

            ' Lines are split on CR LF only. A file with bare LF line ends is read as a single
            ' line.
            x = Split(v, vbCrLf)

            For z = 0 To x.GetUpperBound(0)

                ' DoEvents keeps the form responding while long files are processed.
                Application.DoEvents()

                ' The trimmed text is split, but reports quote the untrimmed line x(z).
                t = x(z).Trim

                If t <> "" Then

                    y = Split(t, s)

                    ' Fields 0 to 9 are needed. Extra fields are ignored.
                    If y.GetUpperBound(0) < 9 Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7926), z + 1, x(z)))
                        End If
                        Continue For

                    End If
                    ' y(0)


                    If y(0).Length < 1 OrElse y(0).Length > 6 Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7927), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    If Not IsNumericoPuro(y(0)) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7928), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    If Not TryParseRenverel(y(0), dz) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20090), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' With at most six digits the upper limit cannot be exceeded. This check stops
                    ' values such as "000000", which parse to 0.
                    If dz < 1 Or dz > 999999 Then
                        'clientes entre 1 y 999999

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(20091), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' y(1)
                    If y(1).Length > 40 Then
                        ' Over-long text fields are cut to their limits and the line is still
                        ' imported. The limits are 40, 40, 20, 10, 40, 15, 15 and 15 for fields 1
                        ' and 3 to 9, so a 45-character name keeps its first 40.
                        y(1) = y(1).Substring(0, 40)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7929), z + 1, x(z)))
                        End If

                    End If

                    ' y(2)
                    If y(2).Length < 1 OrElse y(2).Length > 6 Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7930), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    If Not IsNumericoPuro(y(2)) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7931), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' The street code gets no range check, so 0 is accepted. Its parse failure
                    ' reuses message 7931.
                    If Not TryParseRenverel(y(2), dp) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7931), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' y(3)
                    If y(3).Length > 40 Then
                        y(3) = y(3).Substring(0, 40)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7932), z + 1, x(z)))
                        End If
                    End If

                    ' y(4)
                    If y(4).Length > 20 Then
                        y(4) = y(4).Substring(0, 20)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7933), z + 1, x(z)))
                        End If
                    End If

                    ' y(5)
                    If y(5).Length > 10 Then
                        ' Field 5 is cut before it is used as the town code, so the lookup and any
                        ' new town use the 10-character value.
                        y(5) = y(5).Substring(0, 10)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7934), z + 1, x(z)))
                        End If
                    End If

                    ' y(6)
                    If y(6).Length > 40 Then
                        y(6) = y(6).Substring(0, 40)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7935), z + 1, x(z)))
                        End If
                    End If

                    ' y(7)
                    If y(7).Length > 15 Then
                        y(7) = y(7).Substring(0, 15)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7936), z + 1, x(z)))
                        End If
                    End If

                    ' y(8)
                    If y(8).Length > 15 Then
                        y(8) = y(8).Substring(0, 15)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7937), z + 1, x(z)))
                        End If
                    End If

                    ' y(9)
                    If y(9).Length > 15 Then
                        y(9) = y(9).Substring(0, 15)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7938), z + 1, x(z)))
                        End If
                    End If

                    '#Poblacion

                    drPoblacion = dtPoblaciones.FindByCodigo(y(5))

                    ' When creation is allowed, a blank postal code lets the line go ahead with no
                    ' town row. When it is not, any code that finds no row rejects the line.
                    If drPoblacion Is Nothing Then
                        If l Then
                            If y(5).Trim <> "" Then
                                'no existe poblacion, la creamos
                                Poblacion.Nuevo(y(5))
                                If y(6).Trim = "" Then 'poblacion
                                    ' A blank town name is replaced by text from Traduc(7830)
                                    ' built with the postal code.
                                    Poblacion.Cabecera.Poblacion = String.Format(Traduc(7830), y(5))
                                Else
                                    Poblacion.Cabecera.Poblacion = y(6)
                                End If
                                Poblacion.RellenaNulosCabecera()
                                ' The cached row is added only after a successful save. A code
                                ' whose save fails is tried again, and reported again, on each
                                ' later line that uses it.
                                If Poblacion.Grabar(False, True, True, True) Then
                                    ' The cached row carries only Codigo. It exists only so
                                    ' FindByCodigo finds it.
                                    drPoblacion = dtPoblaciones.NewPoblacionesRow
                                    drPoblacion.Codigo = y(5)
                                    dtPoblaciones.AddPoblacionesRow(drPoblacion)
                                Else
                                    If d Then
                                        EventLogger.WriteRapportLine(String.Format(Traduc(7939), z + 1, x(z)))
                                    End If
                                    Continue For
                                End If
                            End If
                        Else
                            'falta la poblacion
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7940), z + 1, x(z)))
                            End If
                            Continue For
                        End If
                    End If


                    '#Calle 

                    drCalle = dtCalles.FindByCodigo(dp)

                    ' A new street takes its postal code, town and name from the first line that
                    ' uses its code. Later lines with the same code reuse it unchanged.
                    If drCalle Is Nothing Then
                        If k Then
                            'no existe, la creamos
                            calle.Nuevo(dp)
                            calle.Cabecera.Codigo_Postal = y(5)
                            calle.Cabecera.Poblacion = y(6)
                            calle.Cabecera.Nombre_Calle = y(3)

                            ' Every created street goes into zone 1, which is created first when
                            ' the zone table loaded at start lacks it.
                            drZona = dtZonas.FindByCodigo(1)
                            If drZona Is Nothing Then
                                zona.Nuevo(1)
                                zona.Cabecera.Descripcion = Traduc(7941)
                                zona.RellenaNulosCabecera()

                                'grabar
                                zona.Grabar(False, True, True, True)

                            End If

                            calle.Cabecera.Codigo_Zona = 1
                            calle.RellenaNulosCabecera()

                            If calle.Grabar(False, True, True, True) Then
                                drCalle = dtCalles.NewCallesRow
                                drCalle.Codigo = dp
                                dtCalles.AddCallesRow(drCalle)
                            Else
                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7942), z + 1, x(z)))
                                End If
                                Continue For
                            End If
                        Else
                            'falta la calle
                            If d Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7943), z + 1, x(z)))
                            End If
                            Continue For
                        End If
                    End If


                    '#Clientes

                    codCliente = y(0)
                    ' A code seen earlier in the same file is found here, because inserts are
                    ' added to dTClientes_SDO.
                    drNew = dTClientes_SDO.FindByCodigo(codCliente)

                    If Not drNew Is Nothing Then
                        dc = True
                    Else
                        dc = False
                    End If

                    ' New codes are always inserted. Existing ones are updated only when i is set;
                    ' otherwise they are reported and left as they are.
                    If Not dc Or (dc And i) Then 'si existe ya y marcado sobre existentes actualizamos

                        'insert
                        If Not dc Then
                            ' nuevo
                            cliente.Nuevo(codCliente)

                            ' The delivery address copies the main address. Sales counters and
                            ' last-consumption fields start at zero or empty.
                            cliente.Registro.Nombre = y(1)
                            cliente.Registro.Nombre_Fiscal_Largo = ""
                            cliente.Registro.Codigo_Calle = dp
                            cliente.Registro.Direccion = y(3)
                            cliente.Registro.Numero = y(4)
                            cliente.Registro.Codigo_Postal = y(5)
                            cliente.Registro.Poblacion = y(6)
                            cliente.Registro.Tel_Fijo = y(7)
                            cliente.Registro.Tel_Movil = y(8)
                            cliente.Registro.Nif = y(9)
                            cliente.Registro.Notas = ""
                            cliente.Registro.Codigo_Calle_Envio = dp
                            cliente.Registro.Direccion_Envio = y(3)
                            cliente.Registro.Numero_Envio = y(4)
                            cliente.Registro.Codigo_Postal_Envio = y(5)
                            cliente.Registro.Poblacion_Envio = y(6)
                            cliente.Registro.Tel_Fijo_Envio = y(7)
                            cliente.Registro.Tel_Movil_Envio = y(8)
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

                            cliente.RellenaNulosCabecera()

                            'grabar
                            cpoBlo = cliente.ListaErroresValidacion
                            ' The cached row is added before the save at the end of this block. A
                            ' later line with the same code takes the existing path even if that
                            ' save fails.
                            If cpoBlo.Length = 0 Then
                                drNew = dTClientes_SDO.NewClientes_SDORow
                                drNew.Codigo = codCliente

                                dTClientes_SDO.AddClientes_SDORow(drNew)
                            Else
                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7944), z + 1, y(0), cpoBlo, x(z)))
                                End If
                            End If

                        Else
                            ' actualizar
                            cliente.Leer(codCliente)

                            ' Leer loads the record, but every field below is overwritten. An
                            ' update therefore also resets the customer's sales counters,
                            ' last-consumption data, e-mail and notes.
                            cliente.Registro.Nombre = y(1)
                            cliente.Registro.Nombre_Fiscal_Largo = ""
                            cliente.Registro.Codigo_Calle = dp
                            cliente.Registro.Direccion = y(3)
                            cliente.Registro.Numero = y(4)
                            cliente.Registro.Codigo_Postal = y(5)
                            cliente.Registro.Poblacion = y(6)
                            cliente.Registro.Tel_Fijo = y(7)
                            cliente.Registro.Tel_Movil = y(8)
                            cliente.Registro.Nif = y(9)
                            cliente.Registro.Notas = ""
                            cliente.Registro.Codigo_Calle_Envio = dp
                            cliente.Registro.Direccion_Envio = y(3)
                            cliente.Registro.Numero_Envio = y(4)
                            cliente.Registro.Codigo_Postal_Envio = y(5)
                            cliente.Registro.Poblacion_Envio = y(6)
                            cliente.Registro.Tel_Fijo_Envio = y(7)
                            cliente.Registro.Tel_Movil_Envio = y(8)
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
                            cpoBlo = cliente.ListaErroresValidacion
                            If cpoBlo.Length > 0 Then
                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7944), z + 1, y(0), cpoBlo, x(z)))
                                End If

                            End If
                        End If

                        ' Only a record with an empty validation list is saved. Its errors were
                        ' reported above, so here only a failed save is reported.
                        If cpoBlo = "" Then
                            If Not cliente.Grabar(False, True, True, True) Then

                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7946), z + 1, y(0), x(z)))
                                End If
                            End If
                        End If

                    Else

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7948), z + 1, y(0), x(z)))
                        End If

                    End If

                End If
            Next

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Reads a points file of code, reason and points. For each known customer it creates or
    ''' updates the points row and adds a manual-points row and a history row.
    ''' </summary>
    Public Shared Sub ImportCustomerPoints(ByVal dr As DsImportaciones.DTImportRow,
                                           ByVal c As Boolean)

        Dim inst As New ImportSession

        Dim d As Boolean
        Dim e As String
        Dim i As Boolean
        Dim k As String
        Dim l As String
        Dim p As String

        Dim s As Decimal
        Dim t As String

        Dim v As String
        Dim x() As String
        Dim y() As String
        Dim z As Integer

        Dim dc As Boolean
        Dim bloqueado As Boolean

        d = dr.Rapport
        e = dr.FicheroRapport

        i = dr.SobrePuntos

        k = dr.FicheroPuntos

        l = ResolveSeparator(dr.Separador)

        If My.Computer.FileSystem.FileExists(k) Then

            ' Replacing totals is refused when the import lock is held or customer maintenance is
            ' in use. Adding points runs without this check. The message box appears even when
            ' reporting is off, and before the report is opened.
            If i Then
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

            If d Then
                EventLogger.WriteLog(e, c)
            End If

            Dim dTPuntos_Clientes As New DsPuntos_Clientes.Puntos_ClientesDataTable
            Dim drPuntos_Clientes As DsPuntos_Clientes.Puntos_ClientesRow
            Dim dTPuntos_Historico As New DsPuntos_Historico.Puntos_HistoricoDataTable
            Dim drPuntos_Historico As DsPuntos_Historico.Puntos_HistoricoRow
            Dim dTPuntos_Manuales As New DsPuntosManuales.Puntos_ManualesDataTable
            Dim drPuntos_Manuales As DsPuntosManuales.Puntos_ManualesRow

            Dim numu As Integer = -1
            Dim maxNlinea As Integer = -1
            Dim sl As String
            Dim cod As Decimal
            Dim ta_Puntos_Clientes As zTableAdapter
            Dim ta_Puntos_Historico As zTableAdapter
            Dim ta_Puntos_Manuales As zTableAdapter
            Dim ta_Puntero1 As zTableAdapter
            Dim ta_Puntero2 As zTableAdapter
            Dim u As Object = Nothing

            Try
                ' The import only runs when the server path is empty. A non-empty path and any
                ' exception here both end it with message 7955.
                Dim dP As String = AppState.PointsServer.GetServerPath()
                p = AppState.PointsServer.GetConnectionString()
                If dP = "" Then

                    ta_Puntos_Clientes = New zTableAdapter(p)
                    ta_Puntos_Historico = New zTableAdapter(p)
                    ta_Puntos_Manuales = New zTableAdapter(p)


                    ta_Puntos_Clientes.Fill(dTPuntos_Clientes, "*", "Puntos_Clientes", "", "Cod_Cliente", True, True, "")
                    ta_Puntos_Historico.Fill(dTPuntos_Historico, "*", "Puntos_Historico", "", "", False, True, "")
                    ta_Puntos_Manuales.Fill(dTPuntos_Manuales, "*", "Puntos_Manuales", "", "", False, True, "")

                    ' Each fill is checked on its own. The first failure ends the import before
                    ' the file is read.
                    If ta_Puntos_Clientes.ErrorDescripcion <> "" OrElse dTPuntos_Clientes Is Nothing Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7952)))
                        End If
                        Exit Sub

                    End If

                    If ta_Puntos_Historico.ErrorDescripcion <> "" OrElse dTPuntos_Historico Is Nothing Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7954)))
                        End If
                        Exit Sub

                    End If

                    If ta_Puntos_Manuales.ErrorDescripcion <> "" OrElse dTPuntos_Manuales Is Nothing Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21120)))
                        End If
                        Exit Sub

                    End If

                Else

                    If d Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7955)))
                    End If
                    Exit Sub

                End If

            Catch ex As Exception

                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7955)))
                End If
                Exit Sub

            End Try


            Try
                t = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(k, 1252)

            Catch ex As Exception

                If d Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7958), k))
                End If

                Exit Sub

            End Try

            ta_Puntero1 = New zTableAdapter(p)
            ta_Puntero2 = New zTableAdapter(p)
            ' Lines are split on CR LF only. A file with bare LF line ends is read as a single
            ' line.
            x = Split(t, vbCrLf)

            For z = 0 To x.GetUpperBound(0)

                Application.DoEvents()

                v = x(z).Trim

                If v <> "" Then
                    y = Split(v, l)

                    ' Three fields are needed: code, reason and points. Extra fields are ignored.
                    If y.GetUpperBound(0) < 2 Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7961), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' y(0)
                    If y(0).Length < 1 OrElse y(0).Length > 6 Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7963), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' Unlike the customer import, this code gets no range check, so "000000"
                    ' passes and becomes 0.
                    If Not IsNumericoPuro(y(0)) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7966), z + 1, x(z)))
                        End If
                        Continue For

                    End If

                    ' y(1) truncamos si longitud >  40 ' motivo
                    If y(1).Length > 40 Then
                        ' The reason is cut to 40 characters and the line is still imported.
                        y(1) = y(1).Substring(0, 40)
                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21121), z + 1, x(z)))
                        End If
                    End If

                    ' y(2) 
                    If Not TryParseRenverel(y(2), s) Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7971), z + 1, x(z)))
                        End If
                        Continue For

                    End If
                    cod = y(0)
                    ' cod comes from a digits-only field, so the filter text is a plain number.
                    If dTPuntos_Clientes.Select("Cod_Cliente=" & cod).Length > 0 Then
                        dc = True
                    Else
                        dc = False
                    End If
                    ' comprobamos que existe el cliente
                    Dim dli As DsClientes.ClientesRow
                    ' A code that has no row in the customer table is rejected, even when the
                    ' points table holds it.
                    dli = CustomerMaintenance.ObtenerCliente(cod)

                    If dli Is Nothing Then

                        If d Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21122), z + 1, x(z)))
                        End If
                        Continue For

                    Else

                        ' dc comes from dTPuntos_Clientes, which gains this row. A second line
                        ' with the same code in one file therefore takes the existing branch
                        ' below.
                        If Not dc Then
                            drPuntos_Clientes = dTPuntos_Clientes.NewPuntos_ClientesRow
                            drPuntos_Clientes.Cod_Cliente = cod
                            drPuntos_Clientes.Nombre = dli.Nombre_Comercial
                            drPuntos_Clientes.Total_Puntos = s
                            drPuntos_Clientes.Ult_Fecha_Mov_Puntos = Date.Today
                            drPuntos_Clientes.Ult_Terminal = zClsAplicacion.TerminalPorDefecto
                            ' numu stays -1 until the first row needs it. After that, max(Codigo)
                            ' has been read once for the run and later codes are counted in
                            ' memory. An empty table (DBNull) starts the count at 0.
                            If numu = -1 Then
                                sl = String.Format("Select max(Puntos_Manuales.Codigo) from Puntos_Manuales")
                                u = ta_Puntero1.EjecutarEscalar(sl)
                                If IsDBNull(u) Then
                                    numu = 0
                                Else
                                    numu = u
                                End If
                            End If
                            drPuntos_Manuales = dTPuntos_Manuales.NewPuntos_ManualesRow
                            numu = numu + 1
                            ' numu was already raised by one above, so codes start at the stored
                            ' maximum plus two. With a stored maximum of 10 the first row gets 12
                            ' and the next 13, and 11 is not used.
                            drPuntos_Manuales.Codigo = numu + 1
                            drPuntos_Manuales.Codigo_Cliente = cod
                            drPuntos_Manuales.Fecha = Date.Today
                            drPuntos_Manuales.Motivo = y(1).Trim
                            drPuntos_Manuales.Puntos = s

                            ' The history line number is read from the database, per terminal and
                            ' customer, for every row, not from dTPuntos_Historico. It depends on
                            ' the save at the end of each loop pass.
                            sl = String.Format("Select max(Puntos_Historico.Nlinea) from Puntos_Historico where Terminal={0} AND Cod_Cliente ={1}", zClsAplicacion.TerminalPorDefecto, cod)
                            u = ta_Puntero2.EjecutarEscalar(sl)
                            If IsDBNull(u) Then
                                maxNlinea = 0
                            Else
                                maxNlinea = u
                            End If
                            drPuntos_Historico = dTPuntos_Historico.NewPuntos_HistoricoRow
                            drPuntos_Historico.Cod_Cliente = cod
                            drPuntos_Historico.Nombre = dli.Nombre_Comercial
                            drPuntos_Historico.Fecha = Date.Today
                            drPuntos_Historico.Terminal = zClsAplicacion.TerminalPorDefecto
                            drPuntos_Historico.Puntos = s
                            drPuntos_Historico.Nlinea = maxNlinea + 1

                            Try
                                ' The three rows are added in this order inside one Try. If a
                                ' later Add throws, rows already added stay in their tables and
                                ' are written by the next save.
                                dTPuntos_Clientes.AddPuntos_ClientesRow(drPuntos_Clientes)
                                dTPuntos_Manuales.AddPuntos_ManualesRow(drPuntos_Manuales)
                                dTPuntos_Historico.AddPuntos_HistoricoRow(drPuntos_Historico)

                            Catch ex As Exception

                                If d Then
                                    EventLogger.WriteRapportLine(String.Format(Traduc(7974), z + 1, x(z)))
                                End If

                            End Try

                        Else

                            ' Here only the points row is changed in place. Each matching row
                            ' still gets its own manual and history row.
                            For Each drPuntos_Clientes In dTPuntos_Clientes.Select("Cod_Cliente=" & cod)

                                drPuntos_Clientes.Cod_Cliente = cod
                                drPuntos_Clientes.Nombre = dli.Nombre_Comercial
                                ' When i is set, the stored total is replaced by the file value;
                                ' otherwise the file value is added. A stored 50 and a file value
                                ' of 20 give 20 or 70. A new points row always starts at the file
                                ' value.
                                If i Then
                                    drPuntos_Clientes.Total_Puntos = s
                                Else 'if sumamos
                                    drPuntos_Clientes.Total_Puntos = drPuntos_Clientes.Total_Puntos + s
                                End If
                                drPuntos_Clientes.Ult_Fecha_Mov_Puntos = Date.Today
                                drPuntos_Clientes.Ult_Terminal = zClsAplicacion.TerminalPorDefecto
                                If numu = -1 Then
                                    sl = String.Format("Select max(Puntos_Manuales.Codigo) from Puntos_Manuales")
                                    u = ta_Puntero1.EjecutarEscalar(sl)
                                    If IsDBNull(u) Then
                                        numu = 0
                                    Else
                                        numu = u
                                    End If
                                End If
                                drPuntos_Manuales = dTPuntos_Manuales.NewPuntos_ManualesRow
                                numu = numu + 1
                                drPuntos_Manuales.Codigo = numu + 1
                                drPuntos_Manuales.Codigo_Cliente = cod
                                drPuntos_Manuales.Fecha = Date.Today
                                drPuntos_Manuales.Motivo = y(1).Trim
                                drPuntos_Manuales.Puntos = s

                                sl = String.Format("Select max(Puntos_Historico.Nlinea) from Puntos_Historico where Terminal={0} AND Cod_Cliente ={1}", zClsAplicacion.TerminalPorDefecto, cod)
                                u = ta_Puntero2.EjecutarEscalar(sl)
                                If IsDBNull(u) Then
                                    maxNlinea = 0
                                Else
                                    maxNlinea = u
                                End If
                                drPuntos_Historico = dTPuntos_Historico.NewPuntos_HistoricoRow
                                drPuntos_Historico.Cod_Cliente = cod
                                drPuntos_Historico.Nombre = dli.Nombre_Comercial
                                drPuntos_Historico.Fecha = Date.Today
                                drPuntos_Historico.Terminal = zClsAplicacion.TerminalPorDefecto
                                drPuntos_Historico.Puntos = s
                                drPuntos_Historico.Nlinea = maxNlinea + 1

                                Try
                                    dTPuntos_Manuales.AddPuntos_ManualesRow(drPuntos_Manuales)
                                    dTPuntos_Historico.AddPuntos_HistoricoRow(drPuntos_Historico)
                                Catch ex As Exception
                                    If d Then
                                        EventLogger.WriteRapportLine(String.Format(Traduc(7974), z + 1, x(z)))
                                    End If
                                End Try
                            Next

                        End If

                    End If

                End If
                ' The save runs after every line, not once at the end, so the max(Nlinea) query on
                ' the next line sees the history row just written. Lines left by Continue For skip
                ' this save. Blank lines still reach it with nothing pending.
                Try
                    ta_Puntos_Clientes.Update(dTPuntos_Clientes, "*", "Puntos_Clientes")
                    ' All three tables are written through ta_Puntos_Clientes, so its
                    ' ErrorDescripcion is the only one checked below.
                    ta_Puntos_Clientes.Update(dTPuntos_Manuales, "*", "Puntos_Manuales")
                    ta_Puntos_Clientes.Update(dTPuntos_Historico, "*", "Puntos_Historico")

                    If ta_Puntos_Clientes.ErrorDescripcion <> "" Then

                        ' These two report lines are added without checking d, unlike the rest of
                        ' the method.
                        EventLogger.WriteRapportLine(String.Format(Traduc(7978), z + 1, x(z)))

                    End If


                Catch ex As Exception

                    EventLogger.WriteRapportLine(String.Format(Traduc(7978), z + 1, x(z)))

                End Try
            Next

        End If

    End Sub

End Class
