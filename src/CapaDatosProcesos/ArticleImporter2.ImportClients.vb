' Imports customers from a delimited text file, one customer per line, into the client table. Each
' line is split into fields, and every field is checked and bounded. Lines that fail a check are
' skipped, and a report line is written when reporting is on. Missing client types, postal-code
' records and payment forms can be created on the fly. Each accepted line then creates a new
' customer through CustomerMaintenance, or overwrites an existing one when the import allows it.
' Lookups run against tables loaded once at the start, and every record created during the run is
' added to those tables so later lines see it.
Imports CapaUtil
Imports Infragistics.Win
Imports System.Numerics
Imports CapaDatos
Imports Traducs
Imports System.Windows.Forms

Partial Public Class ArticleImporter2
    ''' <summary>
    ''' R carries every import setting: the file paths, separator, report flag, overwrite flag and
    ''' the create-if-missing flags. par_nologs is passed only to the call that opens the report.
    ''' The method returns without doing anything when the client file does not exist, and it stops
    ''' early only if the file cannot be read. Every other problem skips the current line and goes
    ''' on to the next.
    ''' </summary>
    Public Shared Sub ImportClients(ByVal R As DsImportaciones.DTImportRow,
                         ByVal par_nologs As Boolean)

        ' IncrementoRecargo is a shared scratch value that receives the parsed numbers of fields
        ' 12 to 17 in turn. Only field 17's value is kept, copied into CodigoTipoCliente.
        ' ValorTemp holds the optional credit limit from field 18.
        Dim IncrementoPrecios, IncrementoRecargo, ValorTemp As Decimal
        Dim Rapport As Boolean = R.Rapport
        Dim FichRapport As String = R.FicheroRapport

        Dim SobreClientes As Boolean = R.SobreClientes
        Dim CrearClientesSinPoblacion As Boolean = R.CliCrearCP
        Dim CrearClientesSinFormasDePago As Boolean = R.CliCrearFP

        Dim FCli As String = R.FicheroClientes

        ' The resolved separator string is used as-is by Split for every line, so a
        ' multi-character separator works as one delimiter.
        Dim Separador As String = ArticleImporter2.ResolveSeparator(R.Separador)

        ' This check comes before the report is opened, so a missing file leaves no trace in the
        ' report.
        If Not My.Computer.FileSystem.FileExists(FCli) Then Exit Sub

        If Rapport Then ' O sea, hay que sacar un informille
            ' The report is opened here with the report file name, before any WriteRapportLine
            ' call made later in the loop.
            EventLogger.WriteLog(FichRapport, par_nologs)
        End If

        Dim strData, Fila As String
        Dim DosFilas() As String
        Dim FRDF() As String
        Dim LI As Integer

        ' These DataTables serve only as in-memory lookup caches of existing codes, queried with
        ' FindByCodigo. Codes created during the import are appended to them by hand after a
        ' successful save.
        Dim TDP As New DsClientes.ClientesDataTable
        Dim TDPA As New zTableAdapter
        Dim DFRC As DsClientes.ClientesRow
        Dim ClienteExiste As Boolean
        Dim FRC As Decimal
        ' One CustomerMaintenance instance is reused for every line. Nuevo or Leer reloads its
        ' CustomerRow each time before fields are assigned, so nothing from the previous line is
        ' meant to carry over.
        Dim aG As New CustomerMaintenance(False, False, False, False, False)
        Dim RETGR As String

        Dim tapPoblaciones As New CapaUtil.zTableAdapter
        Dim tapFormasPago As New CapaUtil.zTableAdapter

        Dim TDPo As New DsPoblaciones.PoblacionesDataTable
        Dim DFRP As DsPoblaciones.PoblacionesRow
        Dim NuP As New PopulationRecord ' Creacion de poblaciones
        Dim DFRFP As DsFormasDePago.FormasDePagoRow
        Dim TDPF As New DsFormasDePago.FormasDePagoDataTable
        Dim NuF As New PaymentFormNames

        Dim tapRepr As New zTableAdapter
        Dim tapZonas As New zTableAdapter
        Dim tapIva As New zTableAdapter
        Dim tapTarifas As New zTableAdapter

        Dim TRepr As New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable
        Dim TZonas As New CapaDatos_Gestion.DsZonasFacturacion.Zonas_FacturacionDataTable

        Dim TRIVA As New DsIva.IvaDataTable
        Dim TMMT As New CapaDatos_Gestion.DsTarifas.TarifasDataTable
        Dim tapTiposClientes As New zTableAdapter
        Dim TTCs As New CapaDatos_Gestion.DsTiposClientes.Tipos_ClientesDataTable
        Dim RTCs As CapaDatos_Gestion.DsTiposClientes.Tipos_ClientesRow
        Dim CodigoTipoCliente As Decimal
        CodigoTipoCliente = 0
        Dim NT As New ClientTypeEditor

        ' All lookups are filled once, before any line is processed. Changes made by other users
        ' during the import are not seen, but records created by this loop are added to the tables
        ' below.
        TDPA.Fill(TDP, "Codigo", "Clientes", "", "Codigo")
        tapPoblaciones.Fill(TDPo, "Codigo", "Poblaciones", "", "Codigo")
        tapFormasPago.Fill(TDPF, "Codigo", "FormasDePago", "", "Codigo")

        tapRepr.Fill(TRepr, "Codigo", "Representantes", "", "Codigo")
        tapZonas.Fill(TZonas, "Codigo", "Zonas_Facturacion", "", "Codigo")
        tapIva.Fill(TRIVA, "Codigo", "Iva", "", "Codigo")
        tapTarifas.Fill(TMMT, "Codigo", "Tarifas", "", "Codigo")
        tapTiposClientes.Fill(TTCs, "Codigo", "Tipos_Clientes", "", "Codigo")

        Try
            ' The file is read with code page 1252. Any read error writes one report line with the
            ' file name and ends the whole import, not just one line.
            strData = zClsAplicacion.FileSystemVB6.ReadAllTextVB6(FCli, 1252)
        Catch ex As Exception
            If Rapport Then
                EventLogger.WriteRapportLine(String.Format(Traduc(7790), FCli))
            End If
            Exit Sub
        End Try
        ' Lines are split on CR LF only, so a file with bare LF line endings arrives as a single
        ' line.
        DosFilas = Split(strData, vbNewLine)

        Dim FinalClientes As Integer
        FinalClientes = DosFilas.GetUpperBound(0)
        LI = 0
        ' The loop index is advanced by hand, so every Continue While must be preceded by LI = LI
        ' + 1 or the same line is processed forever. In report messages, LI + 1 is the 1-based
        ' line number in the file.
        While LI <= FinalClientes
            ' Lets the UI keep handling messages during a long import, since this runs on the
            ' calling thread.
            Application.DoEvents() ' Para decir al sistema operativo que siga procesando!

            ' Blank or whitespace-only lines are skipped silently, with no report entry.
            Fila = DosFilas(LI).Trim
            If Fila = "" Then
                LI = LI + 1
                Continue While
            End If
            FRDF = Split(Fila, Separador)
            ' An upper bound below 16 means fewer than 17 fields. Fields 0 to 16 are mandatory,
            ' and fields 17 (client type) and 18 (credit limit) are optional. For example, a line
            ' with 16 separators yields 17 fields and passes this check.
            If FRDF.GetUpperBound(0) < 16 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7791), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            ' The customer code is field 0. It must be 1 to 6 characters long, must pass the digit
            ' check, must parse, and must then lie between 1 and 999999. For example, "000000"
            ' passes the length and digit checks but parses to 0 and is rejected at the range
            ' test.
            If FRDF(0).Length < 1 OrElse FRDF(0).Length > 6 Then ' El codigo no puede ser mas grande de ese ya que es PK
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7792), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(0)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7793), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(0), FRC) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20088), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If
            If FRC < 1 Or FRC > 999999 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(20089), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            ' Comprobaciones de tamaños
            If FRDF(1).Length > 40 Then
                ' Text fields that are too long are cut, not rejected. The line is still imported,
                ' and the report notes the truncation. The limits are 40, 40, 40, 10, 40, 40, 15,
                ' 15, 15 and 60 characters for fields 1 to 10.
                FRDF(1) = FRDF(1).Substring(0, 40) ' no puede ser mas grande de ese 
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7794), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(2).Length > 40 Then
                FRDF(2) = FRDF(2).Substring(0, 40)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7795), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(3).Length > 40 Then
                FRDF(3) = FRDF(3).Substring(0, 40)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7796), LI + 1, DosFilas(LI)))
                End If
            End If

            ' Field 4, the postal code, is truncated before it is used as the key for the
            ' postal-code lookup and creation further down. The shortened value is therefore what
            ' gets looked up and stored.
            If FRDF(4).Length > 10 Then
                FRDF(4) = FRDF(4).Substring(0, 10)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7797), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(5).Length > 40 Then
                FRDF(5) = FRDF(5).Substring(0, 40)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7798), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(6).Length > 40 Then
                FRDF(6) = FRDF(6).Substring(0, 40)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7799), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(7).Length > 15 Then
                FRDF(7) = FRDF(7).Substring(0, 15)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7800), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(8).Length > 15 Then
                FRDF(8) = FRDF(8).Substring(0, 15)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7801), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(9).Length > 15 Then
                FRDF(9) = FRDF(9).Substring(0, 15)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7802), LI + 1, DosFilas(LI)))
                End If
            End If

            If FRDF(10).Length > 60 Then
                FRDF(10) = FRDF(10).Substring(0, 60)
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7803), LI + 1, DosFilas(LI)))
                End If
            End If

            ' Field 11 is the discount. It is rounded to 2 decimals away from zero before the
            ' range test. For example, 12.345 becomes 12.35 and passes, while 99.995 becomes
            ' 100.00 and the line is rejected.
            If Not zDecimales.TryParseRenverel(FRDF(11), IncrementoPrecios) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7804), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            Else
                IncrementoPrecios = zDecimales.RoundRenverel(IncrementoPrecios, 2, MidpointRounding.AwayFromZero)
            End If
            If IncrementoPrecios < 0 Or IncrementoPrecios > 99.99 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7806), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            ' Field 12, the payment form code, must be 1 to 2 digits, which allows 0 to 99. Fields
            ' 13 and 14 below allow up to 3 digits, and fields 15 and 16 up to 2.
            If FRDF(12).Length < 1 OrElse FRDF(12).Length > 2 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7808), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(12)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7809), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(12), IncrementoRecargo) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7811), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            Else
                ' Zero codes are rejected only in management mode. Outside it, a zero code passes,
                ' and the existence checks for payment form, representative, zone, tax and tariff
                ' are all skipped further down.
                If AppConfiguration.IsManagementMode() Then
                    If IncrementoRecargo = 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7810), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Field 13, the representative code, follows the same length, digit, parse and
            ' non-zero pattern as field 12. The value overwrites IncrementoRecargo and is not kept
            ' separately; the field text is used again later.
            If FRDF(13).Length < 1 OrElse FRDF(13).Length > 3 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7812), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(13)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7813), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(13), IncrementoRecargo) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7815), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            Else
                If AppConfiguration.IsManagementMode() Then
                    If IncrementoRecargo = 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7814), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Field 14, the zone code, is checked with the same 1-to-3-digit rules.
            If FRDF(14).Length < 1 OrElse FRDF(14).Length > 3 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7816), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(14)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7817), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(14), IncrementoRecargo) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7819), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            Else
                If AppConfiguration.IsManagementMode() Then
                    If IncrementoRecargo = 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7818), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Field 15 is the tax code. Its report messages also receive the short tax name from
            ' the general parameters.
            If FRDF(15).Length < 1 OrElse FRDF(15).Length > 2 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7821), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(15)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7822), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(15), IncrementoRecargo) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7824), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                End If
                LI = LI + 1
                Continue While
            Else
                If AppConfiguration.IsManagementMode() Then
                    If IncrementoRecargo = 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7823), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Field 16 is the tariff code. It is the last mandatory field.
            If FRDF(16).Length < 1 OrElse FRDF(16).Length > 2 Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7825), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zRutinas.IsNumericoPuro(FRDF(16)) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7826), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If Not zDecimales.TryParseRenverel(FRDF(16), IncrementoRecargo) Then
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7829), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            Else
                If AppConfiguration.IsManagementMode() Then
                    If IncrementoRecargo = 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7828), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Field 17, the client type, is optional. It is checked for 1 to 2 digits, but no zero
            ' test is made. A zero value is stored in CodigoTipoCliente and then causes no type
            ' lookup or creation below.
            If FRDF.GetUpperBound(0) > 16 Then
                If FRDF(17).Length < 1 OrElse FRDF(17).Length > 2 Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21880), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                    End If
                    LI = LI + 1
                    Continue While
                End If

                If Not zRutinas.IsNumericoPuro(FRDF(17)) Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21881), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                    End If
                    LI = LI + 1
                    Continue While
                End If

                If Not zDecimales.TryParseRenverel(FRDF(17), IncrementoRecargo) Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21882), LI + 1, DosFilas(LI)))
                    End If
                    LI = LI + 1
                    Continue While
                Else
                    CodigoTipoCliente = IncrementoRecargo
                End If
            End If

            ' Optional credit limit. It is not checked for digits, so TryParseRenverel decides what is
            ' accepted. It is rounded to 2 decimals and must fall between 0 and 999,999,999.99.
            If FRDF.GetUpperBound(0) > 17 Then
                If Not zDecimales.TryParseRenverel(FRDF(18), ValorTemp) Then
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(21883), LI + 1, DosFilas(LI)))
                    End If
                    LI = LI + 1
                    Continue While
                Else
                    ' For example, a parsed credit limit of 1234.567 is stored as 1234.57.
                    ValorTemp = zDecimales.RoundRenverel(ValorTemp, 2, MidpointRounding.AwayFromZero)
                    If ValorTemp < 0 Or ValorTemp > 999999999.99 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21884), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Verificar si el tipo de cliente existe. De no existir, dar de alta
            If FRDF.GetUpperBound(0) > 16 AndAlso CodigoTipoCliente > 0 Then
                ' A client type missing from TTCs is created with the placeholder description
                ' "TIPO CLIENTE n". On success, it is added to TTCs so later lines with the same
                ' type do not create it again. If the save fails, the line is skipped.
                RTCs = TTCs.FindByCodigo(CodigoTipoCliente)
                If RTCs Is Nothing Then
                    NT.Nuevo(CodigoTipoCliente)
                    NT.CurrentRow.Descripcion = String.Format("TIPO CLIENTE {0}", CodigoTipoCliente)
                    NT.RellenaNulosCabecera()
                    If NT.Grabar(False, True, True, True) Then
                        RTCs = TTCs.NewTipos_ClientesRow
                        RTCs.Codigo = CodigoTipoCliente
                        TTCs.AddTipos_ClientesRow(RTCs)
                    Else
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(21885), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Verificar si existe la poblacion
            DFRP = TDPo.FindByCodigo(FRDF(4))
            ' The postal-code lookup uses the truncated text of field 4, and it runs in every
            ' mode. When creation is disabled, a missing postal code rejects the line, even when
            ' field 4 is blank.
            If DFRP Is Nothing Then
                If CrearClientesSinPoblacion Then ' No hay poblacion, asi que se la crea a saco porque la poblacion es PK
                    ' With creation enabled, a blank postal code skips record creation entirely
                    ' and jumps to the next checks, so the customer is imported with an empty
                    ' postal code.
                    If FRDF(4).Trim = "" Then ' Cliente sin poblacion
                        GoTo ClienteSinPoblacion
                    End If
                    NuP.Nuevo(FRDF(4)) ' Graba la poblacion y no se inscribe el usuario
                    If FRDF(5).Trim = "" Then
                        ' The new postal-code record takes its name from field 5, the town. When
                        ' field 5 is blank, it uses the Traduc text filled in with the postal
                        ' code.
                        NuP.Cabecera.Poblacion = String.Format(Traduc(7830), FRDF(4))
                    Else
                        NuP.Cabecera.Poblacion = FRDF(5).Trim
                    End If
                    NuP.RellenaNulosCabecera()
                    If NuP.Grabar(False, True, True, True) Then
                        DFRP = TDPo.NewPoblacionesRow
                        DFRP.Codigo = FRDF(4)
                        TDPo.AddPoblacionesRow(DFRP)
                    Else
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7831), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                Else
                    If Rapport Then
                        EventLogger.WriteRapportLine(String.Format(Traduc(7833), LI + 1, DosFilas(LI)))
                    End If
                    LI = LI + 1
                    Continue While
                End If
            End If

' Reached both by falling through after the postal-code check and by the jump for a blank postal
' code.
ClienteSinPoblacion:


            If AppConfiguration.IsManagementMode() Then
                ' Field 12 has already passed the digit and parse checks, so CDec yields the same
                ' numeric code. A missing payment form is created with a Traduc description only
                ' when CrearClientesSinFormasDePago is set; otherwise the line is skipped.
                DFRFP = TDPF.FindByCodigo(CDec(FRDF(12)))
                If DFRFP Is Nothing Then
                    If CrearClientesSinFormasDePago Then
                        NuF.Nuevo(FRDF(12)) ' Graba la forma de pago y no se inscribe el usuario
                        NuF.Datos.Descripcion = String.Format(Traduc(7834), FRDF(12))
                        NuF.RellenaNulosCabecera()
                        If NuF.Grabar(False, True, True, True) Then
                            DFRFP = TDPF.NewFormasDePagoRow
                            DFRFP.Codigo = FRDF(12)
                            TDPF.AddFormasDePagoRow(DFRFP)
                        Else
                            If Rapport Then
                                EventLogger.WriteRapportLine(String.Format(Traduc(7836), LI + 1, DosFilas(LI)))
                            End If
                            LI = LI + 1
                            Continue While
                        End If
                    Else
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7837), LI + 1, DosFilas(LI)))
                        End If
                        LI = LI + 1
                        Continue While
                    End If
                End If
            End If

            ' Representatives, zones, tax codes and tariffs are never created here. In management
            ' mode each of them must already exist, or the line is skipped with its own report
            ' message.
            If AppConfiguration.IsManagementMode() AndAlso TRepr.FindByCodigo(CDec(FRDF(13))) Is Nothing Then
                ' No existe el representante. 
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7839), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If AppConfiguration.IsManagementMode() AndAlso TZonas.FindByCodigo(CDec(FRDF(14))) Is Nothing Then
                ' No existe la zona
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7840), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            If AppConfiguration.IsManagementMode() AndAlso TRIVA.FindByCodigo(CDec(FRDF(15))) Is Nothing Then
                ' No existe el iva
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7842), LI + 1, DosFilas(LI), AppState.GeneralParams.Nombre_Impuesto_Corto))
                End If
                LI = LI + 1
                Continue While
            End If

            If AppConfiguration.IsManagementMode() AndAlso TMMT.FindByCodigo(CDec(FRDF(16))) Is Nothing Then
                ' No existe la Tarifas
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7843), LI + 1, DosFilas(LI)))
                End If
                LI = LI + 1
                Continue While
            End If

            ' ----- All sanity checks of atributes are performed

            FRC = FRDF(0)
            ' The lookup in TDP decides between creating and overwriting. TDP includes codes added
            ' earlier in this same run.
            If TDP.FindByCodigo(FRC) Is Nothing Then
                ClienteExiste = False
            Else
                ClienteExiste = True
            End If

            ' There are three outcomes. A new code is created. An existing code is overwritten
            ' only when SobreClientes is set. Otherwise the line is reported and nothing is
            ' written.
            If (Not ClienteExiste) Or (ClienteExiste And SobreClientes) Then

                If ClienteExiste = False Then
                    ' A new customer gets fixed defaults for document type 1, residence country 0
                    ' and price type 1, and the long fiscal name is blanked. Code fields are
                    ' assigned from the field text.
                    aG.Nuevo(FRC)
                    aG.CustomerRow.Nombre_Fiscal = FRDF(1)
                    aG.CustomerRow.Nombre_Fiscal_Largo = ""
                    aG.CustomerRow.Nombre_Comercial = FRDF(2)
                    aG.CustomerRow.Direccion = FRDF(3)
                    aG.CustomerRow.Codigo_Postal = FRDF(4)
                    aG.CustomerRow.Poblacion = FRDF(5)
                    aG.CustomerRow.Provincia = FRDF(6)
                    aG.CustomerRow.Tel_Fijo = FRDF(7)
                    aG.CustomerRow.Tel_Movil = FRDF(8)
                    aG.CustomerRow.TipoDocumento_Cliente = 1D ' Nif
                    aG.CustomerRow.CodigoPaisResidencia_Cliente = 0
                    aG.CustomerRow.Nif = FRDF(9)
                    aG.CustomerRow.E_Mail = FRDF(10)
                    aG.CustomerRow.Descuento = IncrementoPrecios
                    aG.CustomerRow.Tipo_Precio = 1D
                    aG.CustomerRow.Cliente_Modificado = True
                    aG.CustomerRow.Forma_Pago = FRDF(12)
                    aG.CustomerRow.Representante = FRDF(13)
                    aG.CustomerRow.Zona = FRDF(14)
                    aG.CustomerRow.Codigo_Iva = FRDF(15)
                    aG.CustomerRow.Tarifa_Cliente = FRDF(16)
                    ' The optional client type and credit limit are assigned only when their
                    ' fields are present on the line. Otherwise the values from
                    ' RellenaNulosCabecera or the record stay in place.
                    If FRDF.GetUpperBound(0) > 16 Then
                        aG.CustomerRow.Tipo_Cliente = CodigoTipoCliente
                    End If
                    If FRDF.GetUpperBound(0) > 17 Then
                        aG.CustomerRow.Imp_Max_Credito = ValorTemp
                    End If
                    ' An empty ListaErroresValidacion result means the customer is valid. The code
                    ' is added to TDP here, before the save further down. A later line with the
                    ' same code therefore counts as existing and is written only when
                    ' SobreClientes is set.
                    aG.RellenaNulosCabecera()
                    RETGR = aG.ListaErroresValidacion
                    If RETGR.Length = 0 Then ' no pasa nada
                        DFRC = TDP.NewClientesRow
                        DFRC.Codigo = FRC
                        TDP.AddClientesRow(DFRC)
                    Else
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7845), LI + 1, FRDF(0), RETGR, DosFilas(LI)))
                        End If
                    End If
                Else ' Existe el cliente y se tiene que sobreescribir
                    ' The overwrite path loads the stored customer and replaces the same fields.
                    ' Unlike the create path, it does not set Tipo_Precio and does not call
                    ' RellenaNulosCabecera, so existing values of untouched columns are kept.
                    aG.Leer(FRC)

                    aG.CustomerRow.Nombre_Fiscal = FRDF(1)
                    aG.CustomerRow.Nombre_Fiscal_Largo = ""
                    aG.CustomerRow.Nombre_Comercial = FRDF(2)
                    aG.CustomerRow.Direccion = FRDF(3)
                    aG.CustomerRow.Codigo_Postal = FRDF(4)
                    aG.CustomerRow.Poblacion = FRDF(5)
                    aG.CustomerRow.Provincia = FRDF(6)
                    aG.CustomerRow.Tel_Fijo = FRDF(7)
                    aG.CustomerRow.Tel_Movil = FRDF(8)
                    aG.CustomerRow.CodigoPaisResidencia_Cliente = 0
                    aG.CustomerRow.TipoDocumento_Cliente = 1D ' Nif
                    aG.CustomerRow.Nif = FRDF(9)
                    aG.CustomerRow.E_Mail = FRDF(10)
                    aG.CustomerRow.Descuento = IncrementoPrecios
                    aG.CustomerRow.Cliente_Modificado = True
                    aG.CustomerRow.Forma_Pago = FRDF(12)
                    aG.CustomerRow.Representante = FRDF(13)
                    aG.CustomerRow.Zona = FRDF(14)
                    aG.CustomerRow.Codigo_Iva = FRDF(15)
                    aG.CustomerRow.Tarifa_Cliente = FRDF(16)
                    If FRDF.GetUpperBound(0) > 16 Then
                        aG.CustomerRow.Tipo_Cliente = CodigoTipoCliente
                    End If
                    If FRDF.GetUpperBound(0) > 17 Then
                        aG.CustomerRow.Imp_Max_Credito = ValorTemp
                    End If
                    ' Validation errors are reported together with the customer code and the raw
                    ' line, and the save below is then skipped.
                    RETGR = aG.ListaErroresValidacion
                    If RETGR.Length > 0 Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7845), LI + 1, FRDF(0), RETGR, DosFilas(LI)))
                        End If
                    End If
                End If

                ' RETGR is set in both branches, so this single test controls the save for new and
                ' overwritten customers alike. A failed Grabar only adds a report line, and the
                ' loop continues.
                If RETGR = "" Then
                    If aG.Grabar(False, True, True, True) = False Then
                        If Rapport Then
                            EventLogger.WriteRapportLine(String.Format(Traduc(7850), LI + 1, FRDF(0), DosFilas(LI)))
                        End If
                    End If
                End If

            Else
                If Rapport Then
                    EventLogger.WriteRapportLine(String.Format(Traduc(7851), LI + 1, FRDF(0), DosFilas(LI)))
                End If
            End If

            ' This is the normal advance for a processed line, whether it was saved, rejected by
            ' validation or skipped because it already exists.
            LI = LI + 1
        End While


    End Sub
End Class
