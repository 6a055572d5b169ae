' Adjusts the rows of each table during a data conversion: each private function checks the table
' name and then fixes values, adds rows or collects data in place before the rows are saved. Most
' branches fix column values, fill new columns from optional XML files under
' RutaDatosClienteConversion, or read one table to fill class-level dictionaries and temporary
' tables that a later table's branch uses. Because of that sharing, table order matters: invoice
' headers before albaran headers, FormasDePago and Terminales before Caja_Arqueo and
' FacturasC_Cabecera, Clientes before the sales headers, and TerminalesSeries before the document
' tables and SeriesTpv. CrearSeriesTpvTerminal builds each terminal's series rows from the
' Config_PGC rows collected earlier. Every function here returns Nothing.
Imports CapaUtil
Imports CapaDatos

Partial Public Class TableConverter
    Inherits CapaUtil.zClsAplicacion.Conversion

    ''' <summary>
    ''' Applies general fixes chosen by NombreTabla. Each If compares against a different name, so
    ''' at most one branch runs per call. The invoice branch fills diTablaAuxiliar for the albaran
    ''' branch on a later call, so this method keeps state between calls and depends on the order in
    ''' which tables are passed. Rows are changed in place through Instancia.
    ''' </summary>
    Private Function fConversionDatosGeneral(ByVal Instancia As CapaUtil.zClsAplicacion.Conversion, ByVal NombreTabla As String, ByVal Tabla As DataTable) As String

        ' Key shared by the two branches below: series and number joined with "<->", so series "A"
        ' and number "15" give "A<->15". Both tables must produce the same text for these two
        ' fields, or no match is found.
        Dim fSerie_Factura As String
        ' This branch reads diTablaAuxiliar, which the FacturasVenta_Cabecera branch fills.
        ' Invoice headers therefore have to be converted before albaran headers for real dates to
        ' be found. An albaran whose invoice was not seen gets zSQL.FechaMinima.
        If NombreTabla = "AlbaranesVenta_Cabecera" Then
            For Each rowReg As DataRow In Tabla.Select
                fSerie_Factura = String.Concat(Instancia.ItemString(rowReg, "Serie_Factura", ""), "<->", Instancia.ItemString(rowReg, "Numero_Factura", ""))

                ' Needs diTablaAuxiliar to exist, and only the invoice branch creates it here.
                ' FechaOperacion_Factura is written on every row, either from the match or from
                ' the fallback.
                If diTablaAuxiliar.ContainsKey(fSerie_Factura) Then
                    Dim rFecha As Date = diTablaAuxiliar(fSerie_Factura)
                    Instancia.ItemFecha(rowReg, "FechaOperacion_Factura") = rFecha
                Else
                    Instancia.ItemFecha(rowReg, "FechaOperacion_Factura") = zSQL.FechaMinima
                End If
            Next
        End If

        If NombreTabla = "FacturasVenta_Cabecera" Then
            ' Created on first use and never cleared in this method, so keys from an earlier
            ' invoice table stay available to later albaran tables.
            If diTablaAuxiliar Is Nothing Then
                diTablaAuxiliar = New Dictionary(Of String, Date)
            End If
            For Each rowReg As DataRow In Tabla.Select
                fSerie_Factura = String.Concat(Instancia.ItemString(rowReg, "Serie", ""), "<->", Instancia.ItemString(rowReg, "Num_Factura", ""))
                Dim rFecha As Date = Instancia.ItemFecha(rowReg, "Fecha_Operacion")
                ' The first occurrence wins. A repeated series and number keeps the date of the
                ' first row read, and later duplicates are skipped instead of making
                ' Dictionary.Add throw.
                If Not diTablaAuxiliar.ContainsKey(fSerie_Factura) Then diTablaAuxiliar.Add(fSerie_Factura, rFecha)
            Next
        End If

        If NombreTabla = "Articulos" Then
            For Each rowReg As DataRow In Tabla.Select
                ' A Producto_Servicio of 0 becomes 1; any other value is left as it is.
                If Instancia.ItemDecimal(rowReg, "Producto_Servicio", 0) = 0 Then Instancia.ItemDecimal(rowReg, "Producto_Servicio") = 1
            Next
        End If

        If NombreTabla = "Terminales" Then
            For Each rowReg As DataRow In Tabla.Select
                ' Same rule for terminals: a CamarerosTerminal_CamarerosGeneral of 0 becomes 1,
                ' and other values stay.
                If Instancia.ItemDecimal(rowReg, "CamarerosTerminal_CamarerosGeneral") = 0 Then Instancia.ItemDecimal(rowReg, "CamarerosTerminal_CamarerosGeneral") = 1
            Next
        End If

        If NombreTabla = "Config_TraspasoHotel" Then
            Dim fRutaXML_Brimetia = String.Format("{0}\{1}", RutaDatosClienteConversion, "ConfigBrimetia.xml")
            Dim fTerminal As Decimal
            Dim rowBrimetia As DsConfig_TraspasoHotel.Config_TraspasoHotel_BrimetiaRow
            ' Constraints are turned off on the typed DataSet, so file rows that break its keys or
            ' nullability rules still load through ReadXml.
            Dim dsBrimetia As New DsConfig_TraspasoHotel With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fRutaXML_Brimetia) Then
                Dim fMSBrimetia As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fRutaXML_Brimetia)
                dsBrimetia.ReadXml(fMSBrimetia)
                ' The Brimetia fields are reset only when ConfigBrimetia.xml exists. Without the file,
                ' the rows keep their values. With the file, a terminal that has no entry in it
                ' ends up blank.
                For Each rowReg As DataRow In Tabla.Select
                    ' Terminal defaults to 0 and is inserted unquoted into the numeric filter
                    ' below, so terminal 4 selects the file rows with Terminal = 4.
                    fTerminal = Instancia.ItemDecimal(rowReg, "Terminal", 0D)
                    Instancia.ItemString(rowReg, "Brimetia_user") = ""
                    Instancia.ItemString(rowReg, "Brimetia_password") = ""
                    Instancia.ItemString(rowReg, "Brimetia_URL") = ""
                    Instancia.ItemDecimal(rowReg, "Brimetia_chainId") = 0
                    Instancia.ItemDecimal(rowReg, "Brimetia_propertyId") = 0
                    Instancia.ItemDecimal(rowReg, "Brimetia_productId") = 0
                    Instancia.ItemString(rowReg, "Brimetia_productIdname") = ""
                    ' Every matching file row is applied in turn, so with several rows for one
                    ' terminal the last row's values win. A text value longer than its column
                    ' limit (200 for the URL, 50 for user, password and product name) is not
                    ' copied, and the field keeps the blank set above. The three numeric IDs are
                    ' copied without a check.
                    For Each rowBrimetia In dsBrimetia.Config_TraspasoHotel_Brimetia.Select(String.Format("Terminal = {0}", fTerminal))
                        If rowBrimetia.URL.Length <= 200 Then
                            Instancia.ItemString(rowReg, "Brimetia_URL") = rowBrimetia.URL
                        End If
                        If rowBrimetia.password.Length <= 50 Then
                            Instancia.ItemString(rowReg, "Brimetia_password") = rowBrimetia.password
                        End If
                        If rowBrimetia.user.Length <= 50 Then
                            Instancia.ItemString(rowReg, "Brimetia_user") = rowBrimetia.user
                        End If
                        Instancia.ItemDecimal(rowReg, "Brimetia_chainId") = rowBrimetia.chainId
                        Instancia.ItemDecimal(rowReg, "Brimetia_propertyId") = rowBrimetia.propertyId
                        Instancia.ItemDecimal(rowReg, "Brimetia_productId") = rowBrimetia.productId
                        If rowBrimetia.productIdname.Length <= 50 Then
                            Instancia.ItemString(rowReg, "Brimetia_productIdname") = rowBrimetia.productIdname
                        End If
                    Next
                Next
            End If
        End If

        If NombreTabla = "Config_SyleNex" Then

            Dim fPerfil As Decimal
            ' One DataSet is created before the loop, and ReadXml runs on it once for each profile
            ' whose file exists, so later profiles read into the same DataSet. The Select on
            ' Perfil limits each row's lookup to its own profile's rows.
            Dim dsExtra As New DsConfig_SyleNex With {.EnforceConstraints = False}
            Dim rowDatosExtras As DsConfig_SyleNex.DsDatosExtrasRow
            Dim fRutaDatosExtras As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "ConfigSyleNexExtra.xml")

            For Each rowVersion As DataRow In Tabla.Select
                fPerfil = Instancia.ItemDecimal(rowVersion, "Perfil", 0D)
                ' The path built above is replaced for each profile. Each Perfil reads its own
                ' file under zClsAplicacion.Rutas.DatosClientes; for example, Perfil 3 reads
                ' \ConfigSyleNexExtra3.XML. A profile without a file keeps its old Telefono
                ' and Email.
                fRutaDatosExtras = String.Concat(zClsAplicacion.Rutas.DatosClientes, String.Format("\ConfigSyleNexExtra{0}.XML", fPerfil))
                If zClsAplicacion.RemoteFileSystem.FileExists(fRutaDatosExtras) Then
                    Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fRutaDatosExtras)
                    dsExtra.ReadXml(fMS)

                    ' The two fields are blanked only for profiles whose file exists. A matching
                    ' row then fills them, but a Telefono over 20 characters or an Email over 100
                    ' leaves that field blank.
                    Instancia.ItemString(rowVersion, "Telefono") = ""
                    Instancia.ItemString(rowVersion, "Email") = ""

                    For Each rowDatosExtras In dsExtra.DsDatosExtras.Select(String.Format("Perfil = {0}", fPerfil))
                        If rowDatosExtras.Telefono.Length <= 20 Then
                            Instancia.ItemString(rowVersion, "Telefono") = rowDatosExtras.Telefono
                        End If
                        If rowDatosExtras.Email.Length <= 100 Then
                            Instancia.ItemString(rowVersion, "Email") = rowDatosExtras.Email
                        End If
                    Next

                End If
            Next

        End If

        ' The String result carries no status; the method returns Nothing in every case.
        Return Nothing
    End Function

    ''' <summary>
    ''' Migrates payment methods, terminal payment slots, cash counts and supplier invoice due
    ''' dates. FormasDePago fills dicFormasPagoMigrar and Terminales fills dicTPVMigrar, and
    ''' Caja_Arqueo and FacturasC_Cabecera read those dictionaries, so those two need the earlier
    ''' tables converted first in the same run. Each writing branch gets a new write adapter from
    ''' Instancia and reassigns its connection before its single Update.
    ''' </summary>
    Private Function fConversionDatosMigracion(ByVal Instancia As CapaUtil.zClsAplicacion.Conversion, ByVal NombreTabla As String, ByVal Tabla As DataTable) As String

        If NombreTabla = "FormasDePago" Then
            ' Cleared for each FormasDePago table, so codes from an earlier call do not carry into
            ' the descriptions that FacturasC_Cabecera looks up.
            dicFormasPagoMigrar.Clear()
            ' mAdpMigracion is shared by all writing branches; each one fetches a fresh adapter
            ' into it before use instead of reusing the previous one.
            mAdpMigracion = Instancia.GetNuevoTableAdapterEscritura
            mAdpMigracion.ReasignarConexionNueva()
            ' The DataTable is kept in a field and reused across calls. It is emptied before
            ' filling and again after Update, so each call writes only its own rows.
            If mTBFormasPagoClienteFIC Is Nothing Then
                mTBFormasPagoClienteFIC = New DsMediosDePagos.MediosDePagosDataTable
            Else
                mTBFormasPagoClienteFIC.Clear()
            End If

            For Each rowTabla As DataRow In Tabla.Select
                Dim fCod As Decimal = Instancia.ItemDecimal(rowTabla, "Codigo")
                Dim fDesc As String = Instancia.ItemString(rowTabla, "Descripcion")
                ' Dictionary.Add throws on a code that is already present, so two rows with the
                ' same Codigo stop this table's conversion.
                dicFormasPagoMigrar.Add(fCod, fDesc)

                ' Each payment method becomes one row with its code and description, seven empty
                ' text fields and a final value of 1.
                mTBFormasPagoClienteFIC.AddMediosDePagosRow(fCod, fDesc, "", "", "", "", "", "", "", 1)
            Next

            ' A single Update sends every row added for this table.
            mAdpMigracion.Update(mTBFormasPagoClienteFIC)
            mTBFormasPagoClienteFIC.Clear()

        End If

        If NombreTabla = "Terminales" Then
            ' dicTPVMigrar maps each terminal code to a ten-entry dictionary keyed 1 to 10, one
            ' entry per Forma_PagoN column. Caja_Arqueo uses it to find which payment code each
            ' cash slot refers to.
            dicTPVMigrar.Clear()
            For Each rowTabla As DataRow In Tabla.Select
                Dim fCodTer As Decimal = Instancia.ItemDecimal(rowTabla, "Codigo")
                Dim fPago1 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago1")
                Dim fPago2 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago2")
                Dim fPago3 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago3")
                Dim fPago4 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago4")
                Dim fPago5 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago5")
                Dim fPago6 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago6")
                Dim fPago7 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago7")
                Dim fPago8 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago8")
                Dim fPago9 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago9")
                Dim fPago10 As Decimal = Instancia.ItemDecimal(rowTabla, "Forma_Pago10")

                ' All ten slots are stored, including those whose code is 0; Caja_Arqueo skips
                ' zero codes when it writes lines. A repeated terminal Codigo makes
                ' dicTPVMigrar.Add throw.
                Dim dicFPs As New Dictionary(Of Integer, Decimal)
                dicFPs.Add(1, fPago1)
                dicFPs.Add(2, fPago2)
                dicFPs.Add(3, fPago3)
                dicFPs.Add(4, fPago4)
                dicFPs.Add(5, fPago5)
                dicFPs.Add(6, fPago6)
                dicFPs.Add(7, fPago7)
                dicFPs.Add(8, fPago8)
                dicFPs.Add(9, fPago9)
                dicFPs.Add(10, fPago10)

                dicTPVMigrar.Add(fCodTer, dicFPs)

            Next
        End If

        ' Turns each cash count row, which holds up to five groups (T1 to T5) of ten cash amounts,
        ' into one line for each active group and each configured payment slot of its terminal.
        If NombreTabla = "Caja_Arqueo" Then
            mAdpMigracion = Instancia.GetNuevoTableAdapterEscritura
            mAdpMigracion.ReasignarConexionNueva()
            If mTBCaja_LineasArqueo Is Nothing Then
                mTBCaja_LineasArqueo = New DsCaja.Caja_LineasArqueoDataTable
            Else
                mTBCaja_LineasArqueo.Clear()
            End If

            Dim fCajaEfectivo As Boolean
            ' Each array has upper bound 10, giving indexes 0 to 10. Index 0 is never used, so
            ' slot i lines up with Forma_Pago{i} and FPEfectivo{i}_Tn.
            Dim dicEfectivo1(10) As Decimal
            Dim dicEfectivo2(10) As Decimal
            Dim dicEfectivo3(10) As Decimal
            Dim dicEfectivo4(10) As Decimal
            Dim dicEfectivo5(10) As Decimal
            Dim fEstadoT1, fEstadoT2, fEstadoT3, fEstadoT4, fEstadoT5 As Decimal
            Dim fNumLinea As Decimal
            Dim dicFPs() As Decimal

            ' Without a dicTPVMigrar from a Terminales table, the method returns before reading
            ' any row or calling Update, so no count lines are written.
            If dicTPVMigrar Is Nothing Then
                Return Nothing
            Else
                For Each rowTabla As DataRow In Tabla.Select
                    Dim fTerm As Decimal = Instancia.ItemDecimal(rowTabla, "Terminal")
                    Dim fFecha As Date = Instancia.ItemFecha(rowTabla, "Fecha")

                    ' Reset for each row. The flag becomes True if any of the fifty amounts read
                    ' below is non-zero.
                    fCajaEfectivo = False

                    dicEfectivo1(1) = Instancia.ItemDecimal(rowTabla, "FPEfectivo1_T1")
                    dicEfectivo1(2) = Instancia.ItemDecimal(rowTabla, "FPEfectivo2_T1")
                    dicEfectivo1(3) = Instancia.ItemDecimal(rowTabla, "FPEfectivo3_T1")
                    dicEfectivo1(4) = Instancia.ItemDecimal(rowTabla, "FPEfectivo4_T1")
                    dicEfectivo1(5) = Instancia.ItemDecimal(rowTabla, "FPEfectivo5_T1")
                    dicEfectivo1(6) = Instancia.ItemDecimal(rowTabla, "FPEfectivo6_T1")
                    dicEfectivo1(7) = Instancia.ItemDecimal(rowTabla, "FPEfectivo7_T1")
                    dicEfectivo1(8) = Instancia.ItemDecimal(rowTabla, "FPEfectivo8_T1")
                    dicEfectivo1(9) = Instancia.ItemDecimal(rowTabla, "FPEfectivo9_T1")
                    dicEfectivo1(10) = Instancia.ItemDecimal(rowTabla, "FPEfectivo10_T1")

                    dicEfectivo2(1) = Instancia.ItemDecimal(rowTabla, "FPEfectivo1_T2")
                    dicEfectivo2(2) = Instancia.ItemDecimal(rowTabla, "FPEfectivo2_T2")
                    dicEfectivo2(3) = Instancia.ItemDecimal(rowTabla, "FPEfectivo3_T2")
                    dicEfectivo2(4) = Instancia.ItemDecimal(rowTabla, "FPEfectivo4_T2")
                    dicEfectivo2(5) = Instancia.ItemDecimal(rowTabla, "FPEfectivo5_T2")
                    dicEfectivo2(6) = Instancia.ItemDecimal(rowTabla, "FPEfectivo6_T2")
                    dicEfectivo2(7) = Instancia.ItemDecimal(rowTabla, "FPEfectivo7_T2")
                    dicEfectivo2(8) = Instancia.ItemDecimal(rowTabla, "FPEfectivo8_T2")
                    dicEfectivo2(9) = Instancia.ItemDecimal(rowTabla, "FPEfectivo9_T2")
                    dicEfectivo2(10) = Instancia.ItemDecimal(rowTabla, "FPEfectivo10_T2")

                    dicEfectivo3(1) = Instancia.ItemDecimal(rowTabla, "FPEfectivo1_T3")
                    dicEfectivo3(2) = Instancia.ItemDecimal(rowTabla, "FPEfectivo2_T3")
                    dicEfectivo3(3) = Instancia.ItemDecimal(rowTabla, "FPEfectivo3_T3")
                    dicEfectivo3(4) = Instancia.ItemDecimal(rowTabla, "FPEfectivo4_T3")
                    dicEfectivo3(5) = Instancia.ItemDecimal(rowTabla, "FPEfectivo5_T3")
                    dicEfectivo3(6) = Instancia.ItemDecimal(rowTabla, "FPEfectivo6_T3")
                    dicEfectivo3(7) = Instancia.ItemDecimal(rowTabla, "FPEfectivo7_T3")
                    dicEfectivo3(8) = Instancia.ItemDecimal(rowTabla, "FPEfectivo8_T3")
                    dicEfectivo3(9) = Instancia.ItemDecimal(rowTabla, "FPEfectivo9_T3")
                    dicEfectivo3(10) = Instancia.ItemDecimal(rowTabla, "FPEfectivo10_T3")

                    dicEfectivo4(1) = Instancia.ItemDecimal(rowTabla, "FPEfectivo1_T4")
                    dicEfectivo4(2) = Instancia.ItemDecimal(rowTabla, "FPEfectivo2_T4")
                    dicEfectivo4(3) = Instancia.ItemDecimal(rowTabla, "FPEfectivo3_T4")
                    dicEfectivo4(4) = Instancia.ItemDecimal(rowTabla, "FPEfectivo4_T4")
                    dicEfectivo4(5) = Instancia.ItemDecimal(rowTabla, "FPEfectivo5_T4")
                    dicEfectivo4(6) = Instancia.ItemDecimal(rowTabla, "FPEfectivo6_T4")
                    dicEfectivo4(7) = Instancia.ItemDecimal(rowTabla, "FPEfectivo7_T4")
                    dicEfectivo4(8) = Instancia.ItemDecimal(rowTabla, "FPEfectivo8_T4")
                    dicEfectivo4(9) = Instancia.ItemDecimal(rowTabla, "FPEfectivo9_T4")
                    dicEfectivo4(10) = Instancia.ItemDecimal(rowTabla, "FPEfectivo10_T4")

                    dicEfectivo5(1) = Instancia.ItemDecimal(rowTabla, "FPEfectivo1_T5")
                    dicEfectivo5(2) = Instancia.ItemDecimal(rowTabla, "FPEfectivo2_T5")
                    dicEfectivo5(3) = Instancia.ItemDecimal(rowTabla, "FPEfectivo3_T5")
                    dicEfectivo5(4) = Instancia.ItemDecimal(rowTabla, "FPEfectivo4_T5")
                    dicEfectivo5(5) = Instancia.ItemDecimal(rowTabla, "FPEfectivo5_T5")
                    dicEfectivo5(6) = Instancia.ItemDecimal(rowTabla, "FPEfectivo6_T5")
                    dicEfectivo5(7) = Instancia.ItemDecimal(rowTabla, "FPEfectivo7_T5")
                    dicEfectivo5(8) = Instancia.ItemDecimal(rowTabla, "FPEfectivo8_T5")
                    dicEfectivo5(9) = Instancia.ItemDecimal(rowTabla, "FPEfectivo9_T5")
                    dicEfectivo5(10) = Instancia.ItemDecimal(rowTabla, "FPEfectivo10_T5")

                    ' A row whose fifty amounts are all zero writes no lines at all, whatever its
                    ' Estado values are.
                    For i As Integer = 1 To 10
                        If dicEfectivo1(i) <> 0 Then fCajaEfectivo = True
                        If dicEfectivo2(i) <> 0 Then fCajaEfectivo = True
                        If dicEfectivo3(i) <> 0 Then fCajaEfectivo = True
                        If dicEfectivo4(i) <> 0 Then fCajaEfectivo = True
                        If dicEfectivo5(i) <> 0 Then fCajaEfectivo = True
                    Next

                    fEstadoT1 = Instancia.ItemDecimal(rowTabla, "Estado_T1")
                    fEstadoT2 = Instancia.ItemDecimal(rowTabla, "Estado_T2")
                    fEstadoT3 = Instancia.ItemDecimal(rowTabla, "Estado_T3")
                    fEstadoT4 = Instancia.ItemDecimal(rowTabla, "Estado_T4")
                    fEstadoT5 = Instancia.ItemDecimal(rowTabla, "Estado_T5")
                    ' Line numbers restart at 1 for each count row and keep counting across its
                    ' five groups, so they are unique within one source row.
                    fNumLinea = 0

                    ' A new zeroed array for each row. A terminal missing from dicTPVMigrar keeps
                    ' every code at 0 and so writes no lines.
                    dicFPs = New Decimal(10) {}

                    If dicTPVMigrar.ContainsKey(fTerm) Then

                        For Each pair As KeyValuePair(Of Integer, Decimal) In dicTPVMigrar(fTerm)
                            dicFPs(pair.Key) = pair.Value
                        Next

                    End If

                    ' Worked case: slots 1 and 3 hold codes 3 and 5, and Estado_T1 and Estado_T2
                    ' are non-zero. The lines come out as 1 (group 1, code 3, FPEfectivo1_T1), 2
                    ' (group 1, code 5, FPEfectivo3_T1), 3 (group 2, code 3, FPEfectivo1_T2) and 4
                    ' (group 2, code 5, FPEfectivo3_T2). A group with Estado 0 adds nothing.
                    If fCajaEfectivo Then
                        If fEstadoT1 <> 0 Then
                            For i As Integer = 1 To 10
                                If dicFPs(i) <> 0 Then
                                    fNumLinea += 1
                                    mTBCaja_LineasArqueo.AddCaja_LineasArqueoRow(fTerm, fFecha, fNumLinea, 1, dicFPs(i), dicEfectivo1(i))
                                End If
                            Next
                        End If
                        If fEstadoT2 <> 0 Then
                            For i As Integer = 1 To 10
                                If dicFPs(i) <> 0 Then
                                    fNumLinea += 1
                                    mTBCaja_LineasArqueo.AddCaja_LineasArqueoRow(fTerm, fFecha, fNumLinea, 2, dicFPs(i), dicEfectivo2(i))
                                End If
                            Next
                        End If
                        If fEstadoT3 <> 0 Then
                            For i As Integer = 1 To 10
                                If dicFPs(i) <> 0 Then
                                    fNumLinea += 1
                                    mTBCaja_LineasArqueo.AddCaja_LineasArqueoRow(fTerm, fFecha, fNumLinea, 3, dicFPs(i), dicEfectivo3(i))
                                End If
                            Next
                        End If
                        If fEstadoT4 <> 0 Then
                            For i As Integer = 1 To 10
                                If dicFPs(i) <> 0 Then
                                    fNumLinea += 1
                                    mTBCaja_LineasArqueo.AddCaja_LineasArqueoRow(fTerm, fFecha, fNumLinea, 4, dicFPs(i), dicEfectivo4(i))
                                End If
                            Next
                        End If
                        If fEstadoT5 <> 0 Then
                            For i As Integer = 1 To 10
                                If dicFPs(i) <> 0 Then
                                    fNumLinea += 1
                                    mTBCaja_LineasArqueo.AddCaja_LineasArqueoRow(fTerm, fFecha, fNumLinea, 5, dicFPs(i), dicEfectivo5(i))
                                End If
                            Next
                        End If
                    End If

                Next
                ' All lines from the table are written in one Update, and then the reused
                ' DataTable is emptied for the next call.
                mAdpMigracion.Update(mTBCaja_LineasArqueo)
                mTBCaja_LineasArqueo.Clear()

            End If

        End If

        ' Builds due-date rows for each supplier invoice header from its six payment slots.
        ' Descriptions come from dicFormasPagoMigrar, so if FormasDePago was not migrated earlier
        ' in the run, every slot gets the fallback text.
        If NombreTabla = "FacturasC_Cabecera" Then
            mAdpMigracion = Instancia.GetNuevoTableAdapterEscritura
            mAdpMigracion.ReasignarConexionNueva()
            If mTBFacturasCVtos Is Nothing Then
                mTBFacturasCVtos = New CapaDatos_Stocks.DsFacturasC.FacturasC_VtosDataTable
            Else
                mTBFacturasCVtos.Clear()
            End If

            For Each rowReg As DataRow In Tabla.Select
                Dim Serie As String = Instancia.ItemString(rowReg, "Serie")
                Dim Numero As Decimal = Instancia.ItemDecimal(rowReg, "N_FRA")
                Dim fFP1 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_1")
                Dim fFP2 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_2")
                Dim fFP3 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_3")
                Dim fFP4 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_4")
                Dim fFP5 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_5")
                Dim fFP6 As Decimal = Instancia.ItemDecimal(rowReg, "Forma_Pago_6")
                Dim fIm1 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_1")
                Dim fIm2 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_2")
                Dim fIm3 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_3")
                Dim fIm4 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_4")
                Dim fIm5 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_5")
                Dim fIm6 As Decimal = Instancia.ItemDecimal(rowReg, "Importe_6")
                Dim fFe1 As Date = Instancia.ItemFecha(rowReg, "Fecha_1")
                Dim fFe2 As Date = Instancia.ItemFecha(rowReg, "Fecha_2")
                Dim fFe3 As Date = Instancia.ItemFecha(rowReg, "Fecha_3")
                Dim fFe4 As Date = Instancia.ItemFecha(rowReg, "Fecha_4")
                Dim fFe5 As Date = Instancia.ItemFecha(rowReg, "Fecha_5")
                Dim fFe6 As Date = Instancia.ItemFecha(rowReg, "Fecha_6")
                ' The supplier code from Cod_Proveedor is the value each due-date row receives in
                ' its customer position.
                Dim cliente As Decimal = Instancia.ItemDecimal(rowReg, "Cod_Proveedor")

                Dim fFormaPago As String

                ' Each of the six slots becomes one due-date row, but only when its payment code
                ' is non-zero and its date is later than zSQL.FechaMinima. The row number is
                ' 100 plus the slot, and a skipped slot leaves a gap: slots 1 and 3 give rows 101
                ' and 103.
                If (fFP1 <> 0) AndAlso (fFe1 > zSQL.FechaMinima) Then
                    ' A code missing from dicFormasPagoMigrar still produces a row, with the
                    ' literal "Forma Pago Inexistente" as its description.
                    If dicFormasPagoMigrar.ContainsKey(fFP1) Then
                        fFormaPago = dicFormasPagoMigrar(fFP1)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    ' The row repeats the slot date as its second date and uses fixed values for
                    ' the flags and remaining fields. Slots 2 to 6 below follow the same pattern,
                    ' changing only the row number and the slot's fields.
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 101, fFe1, fIm1, False, fFP1, fFormaPago, 0D, True, cliente, fFe1, "", False, "")
                End If

                If (fFP2 <> 0) AndAlso (fFe2 > zSQL.FechaMinima) Then
                    If dicFormasPagoMigrar.ContainsKey(fFP2) Then
                        fFormaPago = dicFormasPagoMigrar(fFP2)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 102, fFe2, fIm2, False, fFP2, fFormaPago, 0D, True, cliente, fFe2, "", False, "")
                End If

                If (fFP3 <> 0) AndAlso (fFe3 > zSQL.FechaMinima) Then
                    If dicFormasPagoMigrar.ContainsKey(fFP3) Then
                        fFormaPago = dicFormasPagoMigrar(fFP3)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 103, fFe3, fIm3, False, fFP3, fFormaPago, 0D, True, cliente, fFe3, "", False, "")
                End If

                If (fFP4 <> 0) AndAlso (fFe4 > zSQL.FechaMinima) Then
                    If dicFormasPagoMigrar.ContainsKey(fFP4) Then
                        fFormaPago = dicFormasPagoMigrar(fFP4)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 104, fFe4, fIm4, False, fFP4, fFormaPago, 0D, True, cliente, fFe4, "", False, "")
                End If

                If (fFP5 <> 0) AndAlso (fFe5 > zSQL.FechaMinima) Then
                    If dicFormasPagoMigrar.ContainsKey(fFP5) Then
                        fFormaPago = dicFormasPagoMigrar(fFP5)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 105, fFe5, fIm5, False, fFP5, fFormaPago, 0D, True, cliente, fFe5, "", False, "")
                End If

                If (fFP6 <> 0) AndAlso (fFe6 > zSQL.FechaMinima) Then
                    If dicFormasPagoMigrar.ContainsKey(fFP6) Then
                        fFormaPago = dicFormasPagoMigrar(fFP6)
                    Else
                        fFormaPago = "Forma Pago Inexistente"
                    End If
                    mTBFacturasCVtos.AddFacturasC_VtosRow(Serie, Numero, 106, fFe6, fIm6, False, fFP6, fFormaPago, 0D, True, cliente, fFe6, "", False, "")
                End If

            Next
            ' One Update for the whole table, and then the shared DataTable is emptied.
            mAdpMigracion.Update(mTBFacturasCVtos)
            mTBFacturasCVtos.Clear()
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Fills settings columns that older data does not have. Most branches read an optional XML
    ''' file from RutaDatosClienteConversion into a typed DataSet with constraints off. Only when
    ''' the file exists do they reset the target columns on every row and then copy values from file
    ''' rows that match by terminal, code or series. Some branches add new rows built from the file
    ''' instead, and a few set fixed values.
    ''' </summary>
    Private Function fConversionDatosParametrosAntiguos(ByVal Instancia As CapaUtil.zClsAplicacion.Conversion, ByVal NombreTabla As String, ByVal Tabla As DataTable) As String

        If NombreTabla = "Config_WebService_Servidores" Then
            For Each rowReg As DataRow In Tabla.Select
                Dim Tipo As Integer = Instancia.ItemInteger(rowReg, "TipoServicio")
                ' Only services with TipoServicio 1 are switched off; all other rows keep their
                ' Activo value.
                If Tipo = 1 Then
                    Instancia.ItemBoolean(rowReg, "Activo") = False
                End If
            Next

        End If

        If NombreTabla = "ParamGenerales" Then
            ' One options object serves all rows, and the same single option is set before each
            ' row reads its Label into NuevaNumeracionInformes.
            Dim ClsNum As New SyncOptionsB
            For Each rowReg As DataRow In Tabla.Select
                ClsNum.SetOption(SyncOptionsB.SyncOptionsBKind.Varios, False)
                Instancia.ItemString(rowReg, "NuevaNumeracionInformes", "") = ClsNum.Label
            Next
        End If

        If NombreTabla = "Terminales" Then

            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "extraparams_terminales.xml")
            Dim fCodTerminal As Decimal
            Dim rowExtraParamX As DsTerminales.Terminales_ExtraParamsRow
            Dim dsExtraParam As New DsTerminales With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowReg As DataRow In Tabla.Select
                    fCodTerminal = Instancia.ItemDecimal(rowReg, "Codigo")
                    ' Reset first, so a terminal with no entry in the file ends with 0 and False.
                    ' If several file rows match, the last one wins.
                    Instancia.ItemInteger(rowReg, "OpcionParaCerrarAlCobrar") = 0
                    Instancia.ItemBoolean(rowReg, "AbrirCajonDespuesDeCerrar") = False

                    For Each rowExtraParamX In dsExtraParam.Terminales_ExtraParams.Select(String.Format("Codigo = {0}", fCodTerminal))
                        Instancia.ItemInteger(rowReg, "OpcionParaCerrarAlCobrar") = rowExtraParamX.OpcionParaCerrarAlCobrar
                        Instancia.ItemBoolean(rowReg, "AbrirCajonDespuesDeCerrar") = rowExtraParamX.AbrirCajonDespuesDeCerrar
                    Next
                    ' These two connection types are set to 0 on every row, but only when the file
                    ' exists, because the whole loop sits inside the file check.
                    Instancia.ItemInteger(rowReg, "TipoConexionSQLTAC") = 0
                    Instancia.ItemInteger(rowReg, "TipoConexionSQLCAT") = 0
                Next
            End If


        End If

        If NombreTabla = "Config_TraspasoHotel" Then
            Dim fRutaXML_Hestia = String.Format("{0}\{1}", RutaDatosClienteConversion, "ConfigHestia.xml")
            Dim fTerminal As Decimal
            Dim rowHestia As DsConfig_TraspasoHotel.Config_TraspasoHotel_HestiaRow
            Dim dsHestia As New DsConfig_TraspasoHotel With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fRutaXML_Hestia) Then
                Dim fMSHestia As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fRutaXML_Hestia)
                dsHestia.ReadXml(fMSHestia)
                For Each rowReg As DataRow In Tabla.Select
                    fTerminal = Instancia.ItemDecimal(rowReg, "Terminal", 0D)
                    Instancia.ItemString(rowReg, "username") = ""
                    Instancia.ItemString(rowReg, "password") = ""
                    Instancia.ItemString(rowReg, "idClient") = ""
                    Instancia.ItemString(rowReg, "idEstablishment") = ""
                    Instancia.ItemString(rowReg, "DefaultProductionArea") = ""

                    Instancia.ItemBoolean(rowReg, "ActivarLog") = False
                    ' Same reset-then-copy rule as the other hotel transfer settings. A text value
                    ' is copied only within its limit (100 for username, idClient, idEstablishment
                    ' and DefaultProductionArea, 20 for password), and a longer value leaves the
                    ' blank. ActivarLog is copied without a check, and the last matching file row
                    ' wins.
                    For Each rowHestia In dsHestia.Config_TraspasoHotel_Hestia.Select(String.Format("Terminal = {0}", fTerminal))
                        If rowHestia.username.Length <= 100 Then
                            Instancia.ItemString(rowReg, "username") = rowHestia.username
                        End If
                        If rowHestia.password.Length <= 20 Then
                            Instancia.ItemString(rowReg, "password") = rowHestia.password
                        End If
                        If rowHestia.idClient.Length <= 100 Then
                            Instancia.ItemString(rowReg, "idClient") = rowHestia.idClient
                        End If
                        If rowHestia.idEstablishment.Length <= 100 Then
                            Instancia.ItemString(rowReg, "idEstablishment") = rowHestia.idEstablishment
                        End If
                        If rowHestia.DefaultProductionArea.Length <= 100 Then
                            Instancia.ItemString(rowReg, "DefaultProductionArea") = rowHestia.DefaultProductionArea
                        End If
                        Instancia.ItemBoolean(rowReg, "ActivarLog") = rowHestia.ActivarLog
                    Next
                Next
            End If

        End If

        If NombreTabla = "FormasDePago" Then
            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "extraparams_formasdepago.xml")
            Dim fCodigo As Decimal
            Dim rowExtraParamX As DsFormasDePago.FormasDePago_ExtraParamsRow
            Dim dsExtraParam As New DsFormasDePago With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowReg As DataRow In Tabla.Select
                    fCodigo = Instancia.ItemDecimal(rowReg, "Codigo")
                    ' NoAbrirCajon is forced to False on every row when the file exists; a file
                    ' row with the same Codigo then supplies the value.
                    Instancia.ItemBoolean(rowReg, "NoAbrirCajon") = False

                    For Each rowExtraParamX In dsExtraParam.FormasDePago_ExtraParams.Select(String.Format("Codigo = {0}", fCodigo))
                        Instancia.ItemBoolean(rowReg, "NoAbrirCajon") = rowExtraParamX.NoAbrirCajon
                    Next
                Next
            End If


        End If

        If NombreTabla = "Config_PGC" Then
            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "extraparams_configPGC.xml")
            Dim fTerminal As Decimal
            Dim rowExtraParamX As DsConfigPGC.ConfigPGC_ExtraParamsRow
            Dim dsExtraParam As New DsConfigPGC With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                ' Rows are matched by Terminal. The six accounting fields are blanked first, so a
                ' terminal missing from the file ends with 0 and empty strings. Matched values are
                ' copied without length checks.
                For Each rowReg As DataRow In Tabla.Select
                    fTerminal = Instancia.ItemDecimal(rowReg, "Terminal")
                    Instancia.ItemInteger(rowReg, "CodigoEmpresa") = 0
                    Instancia.ItemString(rowReg, "CodigoCanal") = ""
                    Instancia.ItemString(rowReg, "IdDelegacion") = ""
                    Instancia.ItemString(rowReg, "CodigoProyecto") = ""
                    Instancia.ItemString(rowReg, "CodigoDepartamento") = ""
                    Instancia.ItemString(rowReg, "CodigoSeccion") = ""
                    For Each rowExtraParamX In dsExtraParam.ConfigPGC_ExtraParams.Select(String.Format("Terminal = {0}", fTerminal))
                        Instancia.ItemInteger(rowReg, "CodigoEmpresa") = rowExtraParamX.CodigoEmpresa
                        Instancia.ItemString(rowReg, "CodigoCanal") = rowExtraParamX.CodigoCanal
                        Instancia.ItemString(rowReg, "IdDelegacion") = rowExtraParamX.IdDelegacion
                        Instancia.ItemString(rowReg, "CodigoProyecto") = rowExtraParamX.CodigoProyecto
                        Instancia.ItemString(rowReg, "CodigoDepartamento") = rowExtraParamX.CodigoDepartamento
                        Instancia.ItemString(rowReg, "CodigoSeccion") = rowExtraParamX.CodigoSeccion
                    Next
                Next
            End If


        End If

        If NombreTabla = "Config_PGC_Gestion" Then
            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "extraparams_configPGCGestion.xml")
            Dim fSerie As String
            Dim rowExtraParamX As DsConfigPGCGestion.ConfigPGC_ExtraParamsRow
            Dim dsExtraParam As New DsConfigPGCGestion With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowReg As DataRow In Tabla.Select
                    fSerie = Instancia.ItemString(rowReg, "Serie")
                    Instancia.ItemInteger(rowReg, "CodigoEmpresa") = 0
                    Instancia.ItemString(rowReg, "CodigoCanal") = ""
                    Instancia.ItemString(rowReg, "IdDelegacion") = ""
                    Instancia.ItemString(rowReg, "CodigoProyecto") = ""
                    Instancia.ItemString(rowReg, "CodigoDepartamento") = ""
                    Instancia.ItemString(rowReg, "CodigoSeccion") = ""
                    ' The series is text, so it passes through zSQL.Cadena before going into the
                    ' filter; the numeric filters above insert the number directly.
                    For Each rowExtraParamX In dsExtraParam.ConfigPGC_ExtraParams.Select(String.Concat("Serie = ", zSQL.Cadena(fSerie)))
                        Instancia.ItemInteger(rowReg, "CodigoEmpresa") = rowExtraParamX.CodigoEmpresa
                        Instancia.ItemString(rowReg, "CodigoCanal") = rowExtraParamX.CodigoCanal
                        Instancia.ItemString(rowReg, "IdDelegacion") = rowExtraParamX.IdDelegacion
                        Instancia.ItemString(rowReg, "CodigoProyecto") = rowExtraParamX.CodigoProyecto
                        Instancia.ItemString(rowReg, "CodigoDepartamento") = rowExtraParamX.CodigoDepartamento
                        Instancia.ItemString(rowReg, "CodigoSeccion") = rowExtraParamX.CodigoSeccion
                    Next
                Next
            End If


        End If

        If NombreTabla = "Config_PGC_Compras" Then
            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "extraparams_configPGCCompras.xml")
            Dim fSerieCompras As String
            Dim rowExtraParamX As DsConfigPGCCompras.ConfigPGC_ExtraParamsRow
            Dim dsExtraParam As New DsConfigPGCCompras With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowReg As DataRow In Tabla.Select
                    ' Matches Num_Serie_Compras against the file's Serie column; otherwise the
                    ' same as the Config_PGC_Gestion branch.
                    fSerieCompras = Instancia.ItemString(rowReg, "Num_Serie_Compras")
                    Instancia.ItemInteger(rowReg, "CodigoEmpresa") = 0
                    Instancia.ItemString(rowReg, "CodigoCanal") = ""
                    Instancia.ItemString(rowReg, "IdDelegacion") = ""
                    Instancia.ItemString(rowReg, "CodigoProyecto") = ""
                    Instancia.ItemString(rowReg, "CodigoDepartamento") = ""
                    Instancia.ItemString(rowReg, "CodigoSeccion") = ""
                    For Each rowExtraParamX In dsExtraParam.ConfigPGC_ExtraParams.Select(String.Concat("Serie = ", zSQL.Cadena(fSerieCompras)))
                        Instancia.ItemInteger(rowReg, "CodigoEmpresa") = rowExtraParamX.CodigoEmpresa
                        Instancia.ItemString(rowReg, "CodigoCanal") = rowExtraParamX.CodigoCanal
                        Instancia.ItemString(rowReg, "IdDelegacion") = rowExtraParamX.IdDelegacion
                        Instancia.ItemString(rowReg, "CodigoProyecto") = rowExtraParamX.CodigoProyecto
                        Instancia.ItemString(rowReg, "CodigoDepartamento") = rowExtraParamX.CodigoDepartamento
                        Instancia.ItemString(rowReg, "CodigoSeccion") = rowExtraParamX.CodigoSeccion
                    Next
                Next
            End If


        End If

        If NombreTabla = "Config_CoverManager" Then

            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "CONFIG_COVERMANAGER.XML")
            Dim rowExtraParamX As DsCoverManager.CoverManagerConfiguracionRow
            Dim dsExtraParam As New DsCoverManager With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                ' Unlike the branches above, this adds one new row to Tabla for each file row
                ' instead of changing existing rows. Without the file, the table is left as it
                ' came.
                For Each rowExtraParamX In dsExtraParam.CoverManagerConfiguracion.Select
                    Dim rowNew As DataRow = Tabla.NewRow
                    Instancia.ItemDecimal(rowNew, "Codigo") = rowExtraParamX.Codigo
                    ' A RestaurantID of up to 200 characters is copied whole; a longer one is cut
                    ' to its first 199 characters.
                    If rowExtraParamX.RestaurantID.Length <= 200 Then
                        Instancia.ItemString(rowNew, "RestaurantID") = rowExtraParamX.RestaurantID
                    Else
                        Instancia.ItemString(rowNew, "RestaurantID") = rowExtraParamX.RestaurantID.Substring(0, 199)
                    End If
                    Instancia.ItemDecimal(rowNew, "Codigo_Articulo_Apertura") = rowExtraParamX.Codigo_Articulo_Apertura
                    Instancia.ItemDecimal(rowNew, "Codigo_FP_Cobros") = rowExtraParamX.Codigo_FP_Cobros
                    Instancia.ItemDecimal(rowNew, "SalonPorDefecto") = rowExtraParamX.SalonPorDefecto

                    Tabla.Rows.Add(rowNew)

                Next
            End If

        End If

        If NombreTabla = "Config_Zerosix" Then

            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "ConfigZerosix.xml")
            Dim rowExtraParamX As DsConfigZerosix.ConfigZerosixRow
            Dim dsExtraParam As New DsConfigZerosix With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowExtraParamX In dsExtraParam.ConfigZerosix.Select
                    Dim rowNew As DataRow = Tabla.NewRow
                    Instancia.ItemDecimal(rowNew, "Codigo") = rowExtraParamX.Codigo
                    Instancia.ItemBoolean(rowNew, "Activo") = rowExtraParamX.Activo
                    ' An over-long UserId or Token is replaced by an empty string instead of being
                    ' cut.
                    If rowExtraParamX.UserId.Length <= 200 Then
                        Instancia.ItemString(rowNew, "UserId") = rowExtraParamX.UserId
                    Else
                        Instancia.ItemString(rowNew, "UserId") = ""
                    End If
                    If rowExtraParamX.Token.Length <= 200 Then
                        Instancia.ItemString(rowNew, "Token") = rowExtraParamX.Token
                    Else
                        Instancia.ItemString(rowNew, "Token") = ""
                    End If
                    Instancia.ItemBoolean(rowNew, "ActivarLog") = rowExtraParamX.ActivarLog

                    Tabla.Rows.Add(rowNew)
                Next
            End If

        End If

        If NombreTabla = "Config_SubscripcionesExtendidas" Then

            Dim fFilename As String = String.Format("{0}\{1}", RutaDatosClienteConversion, "CONFIG_SUBSCRIPCIONESEXTENDIDAS.XML")
            Dim rowExtraParamX As DsConfigSubscripcionesExtendidas.ConfigSubscripcionesExtendidasRow
            Dim dsExtraParam As New DsConfigSubscripcionesExtendidas With {.EnforceConstraints = False}
            If zClsAplicacion.RemoteFileSystem.FileExists(fFilename) Then
                Dim fMS As System.IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(fFilename)
                dsExtraParam.ReadXml(fMS)

                For Each rowExtraParamX In dsExtraParam.ConfigSubscripcionesExtendidas.Select
                    ' File rows with Codigo 0 or below are skipped. Each kept row is added with
                    ' Codigo fixed at 1, whatever its source code was, and with
                    ' ArticuloParaInactivo set to 0.
                    If rowExtraParamX.Codigo > 0 Then
                        Dim rowNew As DataRow = Tabla.NewRow
                        Instancia.ItemDecimal(rowNew, "Codigo") = 1
                        Instancia.ItemBoolean(rowNew, "CrearCliente_RecibirComandas") = rowExtraParamX.CrearCliente_RecibirComandas
                        Instancia.ItemDecimal(rowNew, "Sinqro_SellingPointId") = rowExtraParamX.Sinqro_SellingPointId
                        Instancia.ItemDecimal(rowNew, "TipoFinalizacionComadas") = rowExtraParamX.TipoFinalizacionComadas
                        Instancia.ItemDecimal(rowNew, "TamanyoColaComandasRecibidas") = rowExtraParamX.TamanyoColaComandasRecibidas
                        Instancia.ItemDecimal(rowNew, "ArticuloParaInactivo") = 0

                        Tabla.Rows.Add(rowNew)
                    End If
                Next
            End If

        End If

        If NombreTabla = "ComuConfig_LineasLC" Then
            For Each rowReg As DataRow In Tabla.Select
                ' Every row gets the fixed port value 60011, replacing whatever it held.
                Instancia.ItemInteger(rowReg, "PuertoDatos") = 60011
            Next
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Main series and settings pass. Each branch either changes columns in place or collects data
    ''' into class fields (diFormaPagoLinea, dicBtCodFPxCodTer, the dtTemporal_ tables,
    ''' diSeriesPorTerminalYTpoDoc, _seriesDeDepartamentos) for branches that run on later tables.
    ''' diSeriesPorTerminalYTpoDoc maps a terminal code to the series code for each document type.
    ''' The Caja_SubLineas, Anulaciones, document and c_TabCabSeriesLoc branches read it, and
    ''' TerminalesSeries fills it when it is still empty.
    ''' </summary>
    Private Function fConversionDatosTraspasoACabSerieDepartamentoYOptimizacionSQLs(ByVal Instancia As CapaUtil.zClsAplicacion.Conversion, ByVal NombreTabla As String, ByVal Tabla As DataTable) As String
        Dim fSerieTpv As String
        ' Working variables shared by several branches; in the Caja branches FNumDocSinSerie holds
        ' a payment code, not a document number.
        Dim FNumDocSinSerie As Decimal
        Dim fRowTerSeries As DataRow

        ' The table name is logged once per call, before any branch runs.
        mAvisos.AnyadirMensaje("Tranformando Tabla {0}", NombreTabla)


        If NombreTabla = "Caja_Lineas" Then
            For Each fRowReg As DataRow In Tabla.Select
                ' The key joins terminal, date and line as text with "<->". The first row for a
                ' key wins, and Caja_Lineas must be converted before Caja_SubLineas for the lookup
                ' below to find anything.
                fSerieTpv = String.Concat(Instancia.ItemString(fRowReg, "Terminal", ""), "<->", Instancia.ItemString(fRowReg, "Fecha", ""), "<->", Instancia.ItemString(fRowReg, "Linea", ""))
                FNumDocSinSerie = Instancia.ItemDecimal(fRowReg, "FormaPago")

                If Not diFormaPagoLinea.ContainsKey(fSerieTpv) Then
                    diFormaPagoLinea.Add(fSerieTpv, FNumDocSinSerie)
                End If

            Next
        End If

        If NombreTabla = "Caja_SubLineas" Then
            For Each fRowReg As DataRow In Tabla.Select
                fSerieTpv = String.Concat(Instancia.ItemString(fRowReg, "Terminal", ""), "<->", Instancia.ItemString(fRowReg, "Fecha", ""), "<->", Instancia.ItemString(fRowReg, "Linea", ""))
                ' A sub-line takes the FormaPago of the line with the same terminal, date and line
                ' number; a sub-line without a matching line keeps its own value.
                If diFormaPagoLinea.ContainsKey(fSerieTpv) Then
                    FNumDocSinSerie = diFormaPagoLinea(fSerieTpv)
                    Instancia.ItemDecimal(fRowReg, "FormaPago") = FNumDocSinSerie
                End If
            Next
            ' SerieTpv is then set for each terminal and document type pair in the series map, so
            ' diSeriesPorTerminalYTpoDoc must already be filled when this table arrives.
            For Each KDic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                Dim DT2 As Dictionary(Of ModTiposTpv.TiposDocumento, String) = diSeriesPorTerminalYTpoDoc(KDic)
                For Each KDic2 As KeyValuePair(Of ModTiposTpv.TiposDocumento, String) In DT2
                    For Each fRowReg As DataRow In Tabla.Select($"Terminal = {KDic} and Tipo_Documento = {CInt(KDic2.Key)}")
                        Instancia.shItemString(fRowReg, "SerieTpv") = KDic2.Value
                        Dim fNumAConvertir = Instancia.shItemString(fRowReg, "Num_Documento")
                        ' NumeroDoc takes the last six characters when they parse as a number, so
                        ' "TB000123" gives 123. A value shorter than six characters or with a
                        ' non-numeric ending leaves NumeroDoc unchanged.
                        If fNumAConvertir.Length >= 6 Then
                            Dim fNum2numDoc As Decimal
                            If Decimal.TryParse(fNumAConvertir.Substring(fNumAConvertir.Length - 6), fNum2numDoc) Then
                                Instancia.shItemDecimal(fRowReg, "NumeroDoc") = fNum2numDoc
                            End If
                        End If
                    Next
                Next
            Next
        End If

        If NombreTabla = "Anulaciones" Then
            ' Tabla Anulacioens
            'tpv     tipo
            '2		TB
            '34		TM
            '9		FR
            '72		AL    AN
            Dim TiposDoc As New Dictionary(Of String, ModTiposTpv.TiposDocumento) From {
                {"TB", ModTiposTpv.TiposDocumento.TicketBarra},
                {"TM", ModTiposTpv.TiposDocumento.TicketMesa},
                {"FM", ModTiposTpv.TiposDocumento.FacturaMesa},
                {"FA", ModTiposTpv.TiposDocumento.FacturaDeAlbaran},
                {"FR", ModTiposTpv.TiposDocumento.FacturaRectificativa},
                {"AL", ModTiposTpv.TiposDocumento.Albaran}
            }

            ' Only annulments with a non-empty Num_Documento are processed; the others are left
            ' alone.
            Dim FRowRecuperado() As DataRow = Tabla.Select("Num_Documento <> '' ")
            For Each FRowReg As DataRow In FRowRecuperado
                Dim NumDocConSerie As String = Instancia.shItemString(FRowReg, "Num_Documento")
                ' A hyphen marks a number that is not split this way. Such rows get an empty
                ' SerieTpv, and Num_Documento is kept.
                If NumDocConSerie.Contains("-") Then
                    'Valor inicial 0 para anulacion sin numSerieTPV
                    Instancia.shItemDecimal(FRowReg, "NumeroDoc") = 0D
                    Instancia.shItemString(FRowReg, "SerieTpv") = ""
                Else
                    Dim fTerminal As Decimal = Instancia.shItemDecimal(FRowReg, "Terminal")
                    Try
                        ' The type is the two characters just before the last six. In "1TM000045"
                        ' (nine characters), Substring(1, 2) gives "TM", the series comes from
                        ' this terminal's TicketMesa entry, and NumeroDoc becomes 45. A value
                        ' under eight characters, an unknown type code, a terminal or type missing
                        ' from the map, or a non-numeric ending all throw, and the Catch blanks
                        ' SerieTpv, NumeroDoc and Num_Documento.
                        Dim fTipoDoc As String = NumDocConSerie.Substring(NumDocConSerie.Length - 8, 2)
                        Instancia.shItemString(FRowReg, "SerieTpv") = diSeriesPorTerminalYTpoDoc(fTerminal)(TiposDoc.Item(fTipoDoc))
                        Instancia.shItemDecimal(FRowReg, "NumeroDoc") = Decimal.Parse(NumDocConSerie.Substring(NumDocConSerie.Length - 6))
                    Catch ex As Exception
                        Instancia.shItemString(FRowReg, "SerieTpv") = ""
                        Instancia.shItemDecimal(FRowReg, "NumeroDoc") = 0D
                        Instancia.shItemString(FRowReg, "Num_Documento") = ""
                    End Try
                End If

            Next
        End If

        If NombreTabla = "Informes_Automaticos" Then
            ' One options object serves all rows. The same seven options are set to False on it
            ' each time, and its Label is then written to NuevosInformes.
            Dim InfoAutoconf As New SyncOptionsD
            Dim InfoDataConfAuto As New SyncOptionsC
            For Each rowReg As DataRow In Tabla.Select

                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.Caja_PeriodoAdicional, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.CierreTerminal_PeriodoAdicional, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.InformeStocks, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.InformesCentralGestion, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.InformesGestion, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.Trazabilidad, False)
                InfoAutoconf.SetOption(SyncOptionsD.SyncOptionsDKind.Varios, False)

                Instancia.ItemString(rowReg, "NuevosInformes") = InfoAutoconf.Label

            Next

        End If

        If NombreTabla = "Camareros" Then
            Dim InfoAutoconf As New SyncOptionsD
            Dim InfoDataConfAuto As New SyncOptionsC
            For Each rowReg As DataRow In Tabla.Select

                ' Each row receives the Label of the options object after PermisosCamareros is set
                ' to False.
                InfoDataConfAuto.SetOption(SyncOptionsC.SyncOptionsCKind.PermisosCamareros, False)
                Instancia.ItemString(rowReg, "NuevosPermisos") = InfoDataConfAuto.Label

            Next

        End If

        ' fConversionDatosParametrosAntiguos also writes NuevaNumeracionInformes for
        ' ParamGenerales, so the value that remains comes from whichever of the two runs later.
        ' NuevaConfigInformes comes from a second options object with Config set to False.
        If NombreTabla = "ParamGenerales" Then
            Dim Permisos As New SyncOptionsB
            Dim ConfInfor As New SyncOptionsA
            For Each rowReg As DataRow In Tabla.Select
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.FacturasVenta, False)
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.Agenda, False)
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.FacturasCompra, False)
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.VentasWEB, False)
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.Packs, False)
                Permisos.SetOption(SyncOptionsB.SyncOptionsBKind.ConfiguracionTPV, False)
                Instancia.ItemString(rowReg, "NuevaNumeracionInformes") = Permisos.Label
                ConfInfor.SetOption(SyncOptionsA.SyncOptionsAKind.Config, False)
                Instancia.ItemString(rowReg, "NuevaConfigInformes") = ConfInfor.Label
            Next
        End If

        ' The settings check comes first, so when the setting is inactive this table passes
        ' through unchanged. Otherwise the IP, port and certificate from AppConfig overwrite every
        ' row.
        If AppConfig.VisaPaylinkSettings.Activo Then
            If NombreTabla = "Config_VisaPaylink" Then
                For Each rowReg As DataRow In Tabla.Select
                    Instancia.ItemString(rowReg, "CyteviaPayIP") = AppConfig.VisaPaylinkSettings.CyteviaPayIP
                    Instancia.ItemInteger(rowReg, "CyteviaPayPort") = AppConfig.VisaPaylinkSettings.CyteviaPayPort
                    Instancia.ItemString(rowReg, "CyteviaPayCertificado") = AppConfig.VisaPaylinkSettings.CyteviaPayCertificado
                Next
            End If
        End If

        If NombreTabla = "Clientes" Then
            If AppConfig.ClientSettings.Activo Then
                ' Alias is copied into CodigoAlternativoCliente before it is cleared. Reversing
                ' the two steps would lose the value.
                For Each rowReg As DataRow In Tabla.Select
                    Instancia.ItemString(rowReg, "CodigoAlternativoCliente") = Instancia.ItemString(rowReg, "Alias")
                    Instancia.ItemString(rowReg, "Alias") = ""
                Next
            End If
        End If

        If NombreTabla = "FormasDePago" Then
            ' Rows with Tipo_FP 7 are switched to type 1 and recorded in dicBtCodFPxCodTer with
            ' their Terminal_Destino and False. Type 2 rows are recorded with True and keep their
            ' type. The second Select runs after the switch, and switched rows are type 1, so they
            ' are not picked twice. Add throws on a Codigo already in the dictionary, including
            ' one left from an earlier call, since nothing here clears it.
            For Each fRowReg As DataRow In Tabla.Select("Tipo_FP = 7")
                Instancia.ItemDecimal(fRowReg, "Tipo_FP") = 1
                Dim fCodFP As Decimal = Instancia.ItemDecimal(fRowReg, "Codigo")
                Dim fCodTerDst As Decimal = Instancia.ItemDecimal(fRowReg, "Terminal_Destino")
                dicBtCodFPxCodTer.Add(fCodFP, New AmountEntry(fCodTerDst, False))
            Next

            For Each fRowReg As DataRow In Tabla.Select("Tipo_FP = 2")
                Dim fCodFP As Decimal = Instancia.ItemDecimal(fRowReg, "Codigo")
                Dim fCodTerDst As Decimal = Instancia.ItemDecimal(fRowReg, "Terminal_Destino")
                dicBtCodFPxCodTer.Add(fCodFP, New AmountEntry(fCodTerDst, True))
            Next
        End If

        'Se desactiva la conversion en ClienterenTPV porque ya se habia convertido
        If NombreTabla = "Remesas_Lineas" Then
            ' Terminal is overwritten with Num_Serie only under central management without
            ' ClienteRemesas; the next three tables repeat the same rule.
            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    For Each rowreg As DataRow In Tabla.Select
                        Instancia.ItemDecimal(rowreg, "Terminal") = Instancia.ItemDecimal(rowreg, "Num_Serie")
                    Next
                End If
            End If
        End If

        'Se desactiva la conversion en ClienterenTPV porque ya se habia convertido
        If NombreTabla = "Remesas_Lineas_SEPA" Then
            ' Same copy of Num_Serie into Terminal, under the same two conditions.
            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    For Each rowreg As DataRow In Tabla.Select
                        Instancia.ItemDecimal(rowreg, "Terminal") = Instancia.ItemDecimal(rowreg, "Num_Serie")
                    Next
                End If
            End If
        End If

        'Se desactiva la conversion en ClienterenTPV porque ya se habia convertido
        If NombreTabla = "Remesas_SubLineas" Then
            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    For Each rowreg As DataRow In Tabla.Select
                        Instancia.ItemDecimal(rowreg, "Terminal") = Instancia.ItemDecimal(rowreg, "Num_Serie")
                    Next
                End If
            End If
        End If

        'Se desactiva la conversion en ClienterenTPV porque ya se habia convertido
        If NombreTabla = "Remesas_SubLineas_SEPA" Then
            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    For Each rowreg As DataRow In Tabla.Select
                        Instancia.ItemDecimal(rowreg, "Terminal") = Instancia.ItemDecimal(rowreg, "Num_Serie")
                    Next
                End If
            End If
        End If

        ' Config_PGC rows are kept in dtTemporal_Config_PGC, which CrearSeriesTpvTerminal searches
        ' by terminal to fill each new series' accounting fields. If this table has not been
        ' merged by the time series are built, those fields come out empty.
        If NombreTabla = "Config_PGC" Then
            'Los convertimos posteriormente
            ' Config_PGC_Ivas
            dtTemporal_Config_PGC.Merge(Tabla)
        End If

        If NombreTabla = "Config_PGC_Ivas" Then
            'Los convertimos posteriormente
            ' Config_PGC_Ivas
            dtTemporal_Config_PGCIvas.Merge(Tabla)
        End If

        If NombreTabla = "Terminales" Then
            'buscamos terminales Con Cliente -> Albaran = true -> poner true el nuevo campo 

            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then

                    ' Terminals that allow albaranes at tables get ConCliente_PermitirAlbaran.
                    ' Terminals with EnSalon_SiHayCliente other than 2 and single-series invoices
                    ' get ConCliente_PermitirFacAlbaran. Neither flag is cleared on the remaining
                    ' rows.
                    Dim fFilas = Tabla.Select("Permitir_Albaran_EnMesas = true")
                    For Each fFila In fFilas
                        Instancia.shItemBoolean(fFila, "ConCliente_PermitirAlbaran") = True
                    Next

                    fFilas = Tabla.Select("EnSalon_SiHayCliente <> 2 AND Facturas_En_Una_Sola_Serie = true")
                    For Each fFila In fFilas
                        Instancia.shItemBoolean(fFila, "ConCliente_PermitirFacAlbaran") = True
                    Next
                End If
            End If

            'no los convertimos aqui
            'Los convertimos posteriormente
            ' Terminales_Lin y Terminales_SubLin
            dtTemporal_Terminales.Merge(Tabla)
        End If

        ' Collects each terminal's distinct destination terminals and marks rows with destination
        ' 0, or equal to their own terminal, as deleted. The loop walks the array Select returned,
        ' so deleting does not disturb it. Later Select calls return current rows only, so they
        ' skip the deleted ones.
        If NombreTabla = "DepartamentosTerminales_Lineas" Then
            Dim diTerminalTerminalDestinos As New Dictionary(Of Decimal, List(Of Decimal))
            For Each rowReg As DataRow In Tabla.Select
                Dim fterminal1 As Decimal = MyBase.ItemDecimal(rowReg, "Terminal")
                Dim fterminal2 As Decimal = MyBase.ItemDecimal(rowReg, "Terminal_Destino")
                ' Terminal_Destino is a Decimal, so comparing it with Nothing is the same as
                ' comparing it with 0.
                If (fterminal2 = 0D Or fterminal2 = Nothing) Or fterminal1 = fterminal2 Then
                    rowReg.Delete()
                Else
                    If Not diTerminalTerminalDestinos.ContainsKey(fterminal1) Then
                        diTerminalTerminalDestinos.Add(fterminal1, New List(Of Decimal) From {fterminal2})
                    Else
                        If Not diTerminalTerminalDestinos(fterminal1).Contains(fterminal2) Then
                            diTerminalTerminalDestinos(fterminal1).Add(fterminal2)
                        End If
                    End If
                End If
            Next

            ' The warning is logged once for the table when at least one valid terminal and
            ' destination pair exists.
            If diTerminalTerminalDestinos.Count > 0 Then
                'facturación por departamentos
                LogAvisos.AnyadirMensaje("ENCONTRADA FACTURACIÓN POR DEPARTAMENTOS: REVISE LA CONFIGURACIÓN PORQUE AHORA SE FACTURARÁ EN DIFERENTES SERIES DEL MISMO TERMINAL")
            End If


            For Each fTerminal As Decimal In diTerminalTerminalDestinos.Keys
                For Each fTerminalDestino As Decimal In diTerminalTerminalDestinos(fTerminal)
                    ' For each terminal and destination pair, a department series code is found or
                    ' created. It is then written to Serie_Destino of every remaining row for that
                    ' pair.
                    Dim fEstablecimiento As String = BuscarOCrearDepartamentoDesdeTerminales(fTerminal, fTerminalDestino)
                    'Actualizamos la serie de DepartamentosTerminales_Lineas
                    For Each rwTerminalesLin As DataRow In Tabla.Select($"Terminal = {fTerminal} and Terminal_Destino = {fTerminalDestino}")
                        Instancia.shItemString(rwTerminalesLin, "Serie_Destino") = fEstablecimiento
                    Next
                Next
            Next

        End If


        ' Must run before the document tables and SeriesTpv. It fills diSeriesPorTerminalYTpoDoc
        ' when that is still empty, and seeds _seriesDeDepartamentos with every series code in it.
        ' These codes are deletion candidates that later branches remove from the list when
        ' documents use them.
        If NombreTabla = "TerminalesSeries" Then

            'es el último cambio porque ya deberíamos tener la nueva estructura de documentos
            If diSeriesPorTerminalYTpoDoc Is Nothing Then
                diSeriesPorTerminalYTpoDoc = ObtenerSeriesPorTerminalesYTpoDocumento()
                _seriesDeDepartamentos = New List(Of String)
                For Each kdic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                    For Each kCodDic As String In diSeriesPorTerminalYTpoDoc(kdic).Values
                        _seriesDeDepartamentos.Add(kCodDic)
                    Next
                Next
            End If
            'Nuevas series
            Tabla.Merge(dtTemporal_SeriesTpv)
        End If


        ' Three passes. First, each terminal and document type found in the rows gets a series in
        ' the map, created through DocumentSeriesMap when missing. Then each row's Serie is set to
        ' its pair's series. Last, SerieNumberResolver may replace that series by number and date.
        If NombreTabla = "Documentos_Cabecera" Then
            'Convertimos y borramos las series generadas automaticamente
            For Each FRowReg As DataRow In Tabla.Select
                Dim fTerminal As Decimal = Instancia.shItemDecimal(FRowReg, "Terminal")
                Dim fTipoDocumento As ModTiposTpv.TiposDocumento = Instancia.shItemInteger(FRowReg, "Tipo")

                ' A terminal already in the map but lacking this type gets the new series added to
                ' its inner dictionary; a terminal not in the map gets a new inner dictionary with
                ' this one type. Either way the series is registered with
                ' AnyadirSerieAlAutoincremento using the row's IVA_Incluido, so later rows of the
                ' same pair find it and create nothing.
                If diSeriesPorTerminalYTpoDoc.ContainsKey(fTerminal) Then
                    If Not diSeriesPorTerminalYTpoDoc(fTerminal).ContainsKey(fTipoDocumento) Then
                        Dim fRecuperaSerie = DocumentSeriesMap.BuscaCrearSerieCabeceraPorTPV(fTerminal, fTipoDocumento)
                        Dim fivaincluido As Boolean = Instancia.shItemBoolean(FRowReg, "IVA_Incluido")
                        AnyadirSerieAlAutoincremento(fTipoDocumento, fivaincluido, fRecuperaSerie)
                        diSeriesPorTerminalYTpoDoc(fTerminal).Add(fTipoDocumento, fRecuperaSerie.SeriesCode)

                    End If
                Else
                    'podemos pasar la serie que deberiamos actualizar
                    Dim fRecuperaSerie = DocumentSeriesMap.BuscaCrearSerieCabeceraPorTPV(fTerminal, fTipoDocumento)
                    Dim fivaincluido As Boolean = Instancia.shItemBoolean(FRowReg, "IVA_Incluido")
                    AnyadirSerieAlAutoincremento(fTipoDocumento, fivaincluido, fRecuperaSerie)
                    diSeriesPorTerminalYTpoDoc.Add(fTerminal, New Dictionary(Of ModTiposTpv.TiposDocumento, String) From {{fTipoDocumento, fRecuperaSerie.SeriesCode}})
                End If
            Next

            'poner las series nativas
            For Each kDic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                Dim DT2 As Dictionary(Of ModTiposTpv.TiposDocumento, String) = diSeriesPorTerminalYTpoDoc(kDic)
                For Each KDic2 As KeyValuePair(Of ModTiposTpv.TiposDocumento, String) In DT2

                    Dim fRowRec() As DataRow = Tabla.Select($"Terminal = {kDic} and Tipo = {CInt(KDic2.Key)}")
                    ' For corrective invoices, the rectified invoice's series is taken from the
                    ' same terminal's entry for Tipo_Fra_Rectificada. When that type has no
                    ' series, the lookup throws and the empty Catch leaves Fra_Rectificada_Serie
                    ' as it was.
                    If KDic2.Key = ModTiposTpv.TiposDocumento.FacturaRectificativa Then
                        For Each fRowReg As DataRow In fRowRec
                            'Damos nativa incluso a la rectificada
                            Instancia.shItemString(fRowReg, "Serie") = KDic2.Value
                            Try
                                Dim fSerieRectificada As String = DT2(Instancia.shItemInteger(fRowReg, "Tipo_Fra_Rectificada"))
                                Instancia.shItemString(fRowReg, "Fra_Rectificada_Serie") = fSerieRectificada
                            Catch ex As Exception
                            End Try
                        Next
                    Else
                        For Each fRowReg As DataRow In fRowRec
                            Instancia.shItemString(fRowReg, "Serie") = KDic2.Value
                        Next
                    End If
                    ' A series used by at least one row is removed from _seriesDeDepartamentos, so
                    ' the SeriesTpv branch keeps it. List.Remove takes out one occurrence only.
                    If fRowRec.Length > 0 Then _seriesDeDepartamentos.Remove(KDic2.Value)

                Next
            Next


            For Each FRowReg As DataRow In Tabla.Select
                Dim fTerminal As Decimal = Instancia.shItemDecimal(FRowReg, "Terminal")
                Dim fTipoDocumento As ModTiposTpv.TiposDocumento = Instancia.shItemInteger(FRowReg, "Tipo")
                Dim fSerie As String = Instancia.shItemString(FRowReg, "Serie")

                ' The resolver looks up by series, terminal, type, number and date. When it
                ' returns Nothing, the series set above stays. When it returns a series, the
                ' overload of AnyadirSerieAlAutoincremento that takes the old code is called
                ' before the code is replaced.
                Dim fRecuperaSerie = SerieNumberResolver.BuscaCrearSerieCabeceraPorTPVOSerie(fSerie, fTerminal, fTipoDocumento, Instancia.shItemDecimal(FRowReg, "Numero"), Instancia.shItemFecha(FRowReg, "Fecha"))
                'se buscan desde la original
                If fRecuperaSerie IsNot Nothing Then
                    Dim fivatasincluido As Boolean = Instancia.shItemBoolean(FRowReg, "IVA_Incluido")
                    AnyadirSerieAlAutoincremento(fSerie, fRecuperaSerie)
                    Instancia.shItemString(FRowReg, "Serie") = fRecuperaSerie.SeriesCode
                End If

                ' The rectified invoice's series is resolved the same way from its own type,
                ' number and date. Any exception in this block is swallowed, and the field stays
                ' unchanged.
                If fTipoDocumento = ModTiposTpv.TiposDocumento.FacturaRectificativa Then
                    Try
                        Dim fTipoDocRectificado As ModTiposTpv.TiposDocumento = Instancia.shItemInteger(FRowReg, "Tipo_Fra_Rectificada")
                        Dim fNumeroRectificado As Decimal = Instancia.shItemDecimal(FRowReg, "Numero_Fra_Rectificada")
                        Dim fFechaRectificado As Date = Instancia.shItemFecha(FRowReg, "Fecha_Fra_Rectificada")
                        Dim fSerieRectificada As String = Instancia.shItemString(FRowReg, "Fra_Rectificada_Serie")
                        fRecuperaSerie = SerieNumberResolver.BuscaCrearSerieCabeceraPorTPVOSerie(fSerieRectificada, fTerminal, fTipoDocRectificado, fNumeroRectificado, fFechaRectificado)
                        'se buscan desde la original
                        If fRecuperaSerie IsNot Nothing Then
                            Dim fivatasincluido As Boolean = Instancia.shItemBoolean(FRowReg, "IVA_Incluido")
                            AnyadirSerieAlAutoincremento(fSerieRectificada, fRecuperaSerie)
                            Instancia.shItemString(FRowReg, "Fra_Rectificada_Serie") = fRecuperaSerie.SeriesCode
                        End If
                    Catch ex As Exception

                    End Try
                End If
            Next
        End If


        ' Lines get the same series per terminal and type as their headers, so this table must
        ' follow Documentos_Cabecera, whose first pass may have added series to the map.
        If NombreTabla = "Documentos_Lineas" Then

            For Each kDic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                Dim DT2 As Dictionary(Of ModTiposTpv.TiposDocumento, String) = diSeriesPorTerminalYTpoDoc(kDic)
                For Each KDic2 As KeyValuePair(Of ModTiposTpv.TiposDocumento, String) In DT2

                    Dim fRowRec() As DataRow = Tabla.Select($"Terminal = {kDic} and Tipo = {CInt(KDic2.Key)}")
                    For Each fRowReg As DataRow In fRowRec
                        Instancia.shItemString(fRowReg, "Serie") = KDic2.Value
                    Next

                Next
            Next
            'Desde cabeceras
            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    'Podemos obviar que pueda existir el diccionario
                    For Each kDic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                        Dim DT2 As Dictionary(Of ModTiposTpv.TiposDocumento, String) = diSeriesPorTerminalYTpoDoc(kDic)
                        ' Under central management without ClienteRemesas, lines linked to an
                        ' albaran take the Albaran series of their Terminal_Albaran. That series
                        ' is removed from _seriesDeDepartamentos when at least one line uses it.
                        If DT2.ContainsKey(ModTiposTpv.TiposDocumento.Albaran) Then
                            'Cambiamos en cabeceras como hemos hecho aquí
                            Dim FRowRecuperado() As DataRow = Tabla.Select($"Terminal_Albaran = {kDic}")
                            If FRowRecuperado.Length > 0 Then
                                Dim fSerie As String = DT2(ModTiposTpv.TiposDocumento.Albaran)
                                For Each FRowReg As DataRow In FRowRecuperado
                                    Instancia.shItemString(FRowReg, "Serie_Albaran") = fSerie
                                Next
                                _seriesDeDepartamentos.Remove(fSerie)
                            End If
                        End If
                    Next
                End If
            End If

            ' Every line then goes through the resolver with its own series, terminal, type,
            ' number and date; without a result, Serie keeps the value set above.
            For Each FRowReg As DataRow In Tabla.Select
                Dim fTerminal As Decimal = Instancia.shItemDecimal(FRowReg, "Terminal")
                Dim fTipoDocumento As ModTiposTpv.TiposDocumento = Instancia.shItemInteger(FRowReg, "Tipo")
                Dim fSerie As String = Instancia.shItemString(FRowReg, "Serie")
                Dim fRecuperaSerie = SerieNumberResolver.BuscaCrearSerieCabeceraPorTPVOSerie(fSerie, fTerminal, fTipoDocumento, Instancia.shItemDecimal(FRowReg, "Numero"), Instancia.shItemFecha(FRowReg, "Fecha"))
                'se buscan desde la original
                If fRecuperaSerie IsNot Nothing Then
                    Instancia.shItemString(FRowReg, "Serie") = fRecuperaSerie.SeriesCode
                End If
            Next

            If AppConfiguration.GestionCentralActivo() Then
                If Not AppConfiguration.ClienteRemesas() Then
                    'Puede que albaranes tenga ya fijada la serie de cabecera
                    'Actualizamos el nuevo campo
                    For Each FRowReg As DataRow In Tabla.Select("Serie_Albaran <> ''")
                        ' Only lines with a non-empty Serie_Albaran reach here, and each is
                        ' resolved with the albaran's terminal, number and date under type
                        ' Albaran.
                        Dim fTerminalAlbaran As Decimal = Instancia.shItemDecimal(FRowReg, "Terminal_Albaran")
                        Dim fSerieAlbaran As String = Instancia.shItemString(FRowReg, "Serie_Albaran")
                        Dim fFechaAlbaran As Date = Instancia.shItemFecha(FRowReg, "Fecha_Albaran")
                        Dim fNumeroAlbaran As Decimal = Instancia.shItemDecimal(FRowReg, "Num_Albaran")
                        Dim fRecuperaSerie = SerieNumberResolver.BuscaCrearSerieCabeceraPorTPVOSerie(fSerieAlbaran, fTerminalAlbaran, ModTiposTpv.TiposDocumento.Albaran, fNumeroAlbaran, fFechaAlbaran)
                        If fRecuperaSerie IsNot Nothing Then
                            Instancia.shItemString(FRowReg, "Serie_Albaran") = fRecuperaSerie.SeriesCode

                        End If
                    Next
                End If
            End If
        End If


        ' For the tables listed in c_TabCabSeriesLoc, only rows whose terminal and type are in the
        ' map change: they take the resolver's series when one is found and the mapped series
        ' otherwise. Rows of other pairs keep their Serie, and nothing is removed from
        ' _seriesDeDepartamentos here.
        If c_TabCabSeriesLoc.Contains(NombreTabla) Then
            'Tratamiento en serie por Maps Anterior
            For Each kDic As Decimal In diSeriesPorTerminalYTpoDoc.Keys
                Dim DT2 As Dictionary(Of ModTiposTpv.TiposDocumento, String) = diSeriesPorTerminalYTpoDoc(kDic)
                For Each KDic2 As KeyValuePair(Of ModTiposTpv.TiposDocumento, String) In DT2

                    Dim fRowRec() As DataRow = Tabla.Select($"Terminal = {kDic} and Tipo = {CInt(KDic2.Key)}")
                    For Each fRowReg As DataRow In fRowRec
                        Dim fSerieNat As String = KDic2.Value
                        Dim fTipoDocumento As ModTiposTpv.TiposDocumento = KDic2.Key
                        Dim ffecha As Date = Instancia.shItemFecha(fRowReg, "Fecha")
                        Dim fnumero As Decimal = Instancia.shItemDecimal(fRowReg, "Numero")
                        Dim fRecuperaSerie = SerieNumberResolver.BuscaCrearSerieCabeceraPorTPVOSerie(fSerieNat, kDic, fTipoDocumento, fnumero, ffecha)
                        If fRecuperaSerie IsNot Nothing Then
                            Instancia.shItemString(fRowReg, "Serie") = fRecuperaSerie.SeriesCode
                        Else
                            Instancia.shItemString(fRowReg, "Serie") = KDic2.Value
                        End If

                    Next
                Next
            Next
        End If

        ' Deletes from dt_SeriesTpv each series still listed in _seriesDeDepartamentos, unless
        ' dtTemporal_SeriesTpv holds a row with that code, and then merges dt_SeriesTpv into the
        ' table. This has to come after the document tables, because only they remove used series
        ' from the list.
        If NombreTabla = "SeriesTpv" Then
            'Borramos las sobrantes
            For Each fserie As String In _seriesDeDepartamentos
                ' The code is placed between single quotes in the filter, so it is matched as
                ' text.
                Dim fRowsTerm() As DataRow = dtTemporal_SeriesTpv.Select($"Serie = '{fserie}'")
                If fRowsTerm.Length = 0 Then
                    'Actualizamos con las que si se utilizan
                    fRowTerSeries = dt_SeriesTpv.FindBySerie(fserie)
                    If fRowTerSeries IsNot Nothing Then
                        fRowTerSeries.Delete()
                    End If
                End If
            Next
            'añadir las nuevas

            Tabla.Merge(dt_SeriesTpv)


        End If
        If NombreTabla = "SeriesTpv_IvasPGC" Then
            Tabla.Merge(dtTemporal_SeriesTpv_IvasPGC)
        End If

        ' The Handys table built from this table's rows is kept until Config_Handys_GrupoDeTrabajo
        ' is converted. If that table comes first, nothing is merged into it.
        If NombreTabla = "Config_Android" Then
            'Crear tabla config_handys

            dtTEmporal_ConfigHandys = fObtenerTablaHandys(Instancia, Tabla)

        End If

        If NombreTabla = "Config_Handys_GrupoDeTrabajo" Then
            If dtTEmporal_ConfigHandys IsNot Nothing Then
                Tabla.Merge(dtTEmporal_ConfigHandys)
            End If
        End If

        If NombreTabla = "Config_CajonAutomatico" Then
            ' With the cash drawer settings active, both displays are switched on and their two
            ' lines are set from AppConfig on every row. Otherwise the table is left as it is.
            If AppConfig.CashDrawerSettings.Activo Then
                For Each rowReg As DataRow In Tabla.Select
                    Instancia.ItemBoolean(rowReg, "MostrarEnVisor") = True
                    Instancia.ItemString(rowReg, "MostrarEnVisorLin1") = AppConfig.CashDrawerSettings.Linea1
                    Instancia.ItemString(rowReg, "MostrarEnVisorLin2") = AppConfig.CashDrawerSettings.Linea2
                    Instancia.ItemBoolean(rowReg, "MostrarEnSegundaPantalla") = True
                    Instancia.ItemString(rowReg, "MostrarEnSegundaPantallaLin1") = AppConfig.CashDrawerSettings.Linea1
                    Instancia.ItemString(rowReg, "MostrarEnSegundaPantallaLin2") = AppConfig.CashDrawerSettings.Linea2
                Next
            End If
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Adds this terminal's series to dt_SeriesTpv from mapaSeries, copying design, printer, IVA
    ''' and numbering columns from rowTerminal and accounting columns from its Config_PGC row. Each
    ''' new series code is recorded in diSeries by type, and Dictionary.Add throws if diSeries
    ''' already holds that type. Matching tbTerminalesSeries rows are updated in place but never
    ''' created. Albaran and FacturaDeAlbaran series are made only when ClienteRemesas is off.
    ''' </summary>
    Private Sub CrearSeriesTpvTerminal(ByVal Terminal As Decimal, ByVal rowTerminal As DataRow, ByRef diSeries As Dictionary(Of ModTiposTpv.TiposDocumento, String), ByRef tbTerminalesSeries As DsTerminales.TerminalesSeriesDataTable, ByVal mapaSeries As DocumentSeriesMap)
        ' Uses the first Config_PGC row whose Terminal equals the row's Codigo, while later
        ' lookups use the Terminal argument. With no such row, the accounting text fields become
        ' empty, the numbers 0 and the flags False.
        Dim fRowsPGC() As DataRow = dtTemporal_Config_PGC.Select(String.Format("Terminal = {0}", shItemDecimal(rowTerminal, "Codigo")))
        Dim rowPGC As DataRow = Nothing
        If fRowsPGC.Length > 0 Then
            rowPGC = fRowsPGC(0)
        End If

        Dim fSerieDoc As DocumentSeriesMap.DocumentSeries = mapaSeries.Series(ModTiposTpv.TiposDocumento.TicketMesa)
        ' mapaSeries supplies the code, prefix and number. The ticket series takes the
        ' table-invoice IVA columns, the table ticket designs and its numbering from
        ' Numeracion_Tickets_Mesas.
        Dim rowSerie As DsSeriesTpv.SeriesTpvRow = dt_SeriesTpv.AddSeriesTpvRow(fSerieDoc.SeriesCode, fSerieDoc.SeriesPrefix, fSerieDoc.SeriesNumber,
                                                                                 shItemBoolean(rowTerminal, "Iva_Incluido_FacturasMesas"),
                                                                                 shItemDecimal(rowTerminal, "IvaGeneral_IvaArticulo_FacturasMesas"),
                                                                                 shItemDecimal(rowTerminal, "Tipo_Iva_FacturasMesas"),
                                                                                 shItemString(rowTerminal, "Diseno_Tickets_Mesas"),
                                                                                 shItemString(rowTerminal, "Diseno_Tickets_Mesas_Segunda"),
                                                                                 shItemString(rowTerminal, "Diseno_Comprobante_TicMesas"),
                                                                                 "", "", "", 0D,
                                                                                 If(rowPGC Is Nothing, "", shItemString(rowPGC, "TM_Cta_Clientes")),
                                                                                 If(rowPGC Is Nothing, "", shItemString(rowPGC, "TM_Cta_Ventas")),
                                                                                 If(rowPGC Is Nothing, "", shItemString(rowPGC, "TM_Cta_Propinas")),
                                                                                 If(rowPGC Is Nothing, "", shItemString(rowPGC, "TM_Serie")),
                                                                                 If(rowPGC Is Nothing, 0D, shItemDecimal(rowPGC, "TM_Separado_Agrupado")),
                                                                                 If(rowPGC Is Nothing, 0D, shItemDecimal(rowPGC, "TM_AgruparCantidad")),
                                                                                 rowPGC IsNot Nothing AndAlso shItemBoolean(rowPGC, "TM_RupturaCliente"),
                                                                                 If(rowPGC Is Nothing, 0D, shItemDecimal(rowPGC, "TM_CtaClienteGeneral_Propia")),
                                                                                 rowPGC IsNot Nothing AndAlso shItemBoolean(rowPGC, "TM_AplicarCtaPorArticulo"),
                                                                                 shItemDecimal(rowTerminal, "Numeracion_Tickets_Mesas"),
                                                                                 0D, False, "")
        ' IVA accounting rows are added for the ticket, table-invoice and albaran-invoice series,
        ' but not for the albaran series.
        AnyadirIvasPGCSerie(rowSerie, rowPGC, Terminal)
        diSeries.Add(ModTiposTpv.TiposDocumento.TicketMesa, rowSerie.Serie)

        Dim fIvaGeneralIvaArticulo, fTipoIva As Decimal
        ' The TerminalesSeries row for movement type 1 is pointed at the ticket series, with its
        ' three printers, unless EnSalon_Siempre_Ticket_Barra_Mesa_Indis is 1. With value 1, that
        ' row is left untouched.
        If shItemDecimal(rowTerminal, "EnSalon_Siempre_Ticket_Barra_Mesa_Indis") <> 1 Then
            Dim rowTerSerie As DsTerminales.TerminalesSeriesRow = tbTerminalesSeries.FindByTerminalTipoMovimiento(Terminal, 1)
            If rowTerSerie IsNot Nothing Then
                rowTerSerie.Serie = rowSerie.Serie
                rowTerSerie.Impresora = shItemDecimal(rowTerminal, "Impresora_Tickets_Mesas")
                rowTerSerie.ImpresoraComprobante = shItemDecimal(rowTerminal, "Impresora_Comprobante_TicMesas")
                rowTerSerie.ImpresoraOpcional = shItemDecimal(rowTerminal, "Impresora_Tickets_Mesas_Segunda")
            End If
        End If

        ' When that same setting is 2, the invoice and albaran series take their IVA from the
        ' table-invoice columns; any other value uses the ticket columns. For example, value 2
        ' makes fTipoIva come from Tipo_Iva_FacturasMesas.
        If shItemDecimal(rowTerminal, "EnSalon_Siempre_Ticket_Barra_Mesa_Indis") <> 2 Then
            fIvaGeneralIvaArticulo = shItemDecimal(rowTerminal, "IvaGeneral_IvaArticulo_Tickets")
            fTipoIva = shItemDecimal(rowTerminal, "Tipo_Iva_Tickets")
        Else
            fIvaGeneralIvaArticulo = shItemDecimal(rowTerminal, "IvaGeneral_IvaArticulo_FacturasMesas")
            fTipoIva = shItemDecimal(rowTerminal, "Tipo_Iva_FacturasMesas")
        End If

        fSerieDoc = mapaSeries.Series(ModTiposTpv.TiposDocumento.FacturaMesa)
        rowSerie = dt_SeriesTpv.AddSeriesTpvRow(fSerieDoc.SeriesCode, fSerieDoc.SeriesPrefix, fSerieDoc.SeriesNumber,
                                                shItemBoolean(rowTerminal, "Iva_Incluido_FacturasMesas"),
                                                fIvaGeneralIvaArticulo, fTipoIva,
                                                shItemString(rowTerminal, "Diseno_Facturas"),
                                                "",
                                                shItemString(rowTerminal, "Diseno_Comprobante_Fac"),
                                                "", "", "", 0D, "",
                                                If(rowPGC Is Nothing, "", shItemString(rowPGC, "FM_Cta_Ventas")),
                                                If(rowPGC Is Nothing, "", shItemString(rowPGC, "FM_Cta_Propinas")),
                                                If(rowPGC Is Nothing, "", shItemString(rowPGC, "FM_Serie")),
                                                0D, 0D, False, 0D,
                                                rowPGC IsNot Nothing AndAlso shItemBoolean(rowPGC, "FM_AplicarCtaPorArticulo"),
                                                shItemDecimal(rowTerminal, "Numeracion_Facturas"),
                                                0D, False, "")
        AnyadirIvasPGCSerie(rowSerie, rowPGC, Terminal)
        diSeries.Add(ModTiposTpv.TiposDocumento.FacturaMesa, rowSerie.Serie)

        ' Under ClienteRemesas, diSeries ends with only TicketMesa and FacturaMesa, so later
        ' lookups of the Albaran type for this terminal find nothing.
        If Not AppConfiguration.ClienteRemesas() Then
            fSerieDoc = mapaSeries.Series(ModTiposTpv.TiposDocumento.Albaran)
            rowSerie = dt_SeriesTpv.AddSeriesTpvRow(fSerieDoc.SeriesCode, fSerieDoc.SeriesPrefix, fSerieDoc.SeriesNumber,
                                                    shItemBoolean(rowTerminal, "Iva_Incluido_FacturasMesas"),
                                                    fIvaGeneralIvaArticulo, fTipoIva,
                                                    "", "", "", "", "",
                                                    shItemString(rowTerminal, "Diseno_Albaranes1"),
                                                    2D, "", "", "", "",
                                                    0D, 0D, False, 0D, False,
                                                    shItemDecimal(rowTerminal, "Numeracion_Albaranes"),
                                                    0D, False, "")
            diSeries.Add(ModTiposTpv.TiposDocumento.Albaran, rowSerie.Serie)
            ' Movement type 4 is pointed at the albaran series only when albaranes at tables are
            ' allowed. Only the main printer is copied, and the other two are set to 0.
            If shItemBoolean(rowTerminal, "Permitir_Albaran_EnMesas") Then
                Dim rowTerSerieAlb As DsTerminales.TerminalesSeriesRow = tbTerminalesSeries.FindByTerminalTipoMovimiento(Terminal, 4)
                If rowTerSerieAlb IsNot Nothing Then
                    rowTerSerieAlb.Serie = rowSerie.Serie
                    rowTerSerieAlb.Impresora = shItemDecimal(rowTerminal, "Impresora_Albaranes")
                    rowTerSerieAlb.ImpresoraComprobante = 0D
                    rowTerSerieAlb.ImpresoraOpcional = 0D
                End If
            End If

            fSerieDoc = mapaSeries.Series(ModTiposTpv.TiposDocumento.FacturaDeAlbaran)
            rowSerie = dt_SeriesTpv.AddSeriesTpvRow(fSerieDoc.SeriesCode, fSerieDoc.SeriesPrefix, fSerieDoc.SeriesNumber,
                                                    shItemBoolean(rowTerminal, "Iva_Incluido_FacturasMesas"),
                                                    fIvaGeneralIvaArticulo, fTipoIva,
                                                    shItemString(rowTerminal, "Diseno_FacturasAlbaranes"),
                                                    "", "", "", "", "",
                                                    3D, "",
                                                    If(rowPGC Is Nothing, "", shItemString(rowPGC, "FA_Cta_Ventas")),
                                                    "",
                                                    If(rowPGC Is Nothing, "", shItemString(rowPGC, "FA_Serie")),
                                                    0D, 0D, False, 0D,
                                                    rowPGC IsNot Nothing AndAlso shItemBoolean(rowPGC, "FA_AplicarCtaPorArticulo"),
                                                    shItemDecimal(rowTerminal, "Numeracion_FacturasAlbaranes"),
                                                    0D, False, "")
            AnyadirIvasPGCSerie(rowSerie, rowPGC, Terminal)
            diSeries.Add(ModTiposTpv.TiposDocumento.FacturaDeAlbaran, rowSerie.Serie)
            ' Movement type 2 gets the albaran-invoice series when EnSalon_SiHayCliente is not 2
            ' and either albaranes at tables or single-series invoices are on. And and Or evaluate
            ' every operand here, and each operand only reads a value.
            If shItemDecimal(rowTerminal, "EnSalon_SiHayCliente") <> 2 And (shItemBoolean(rowTerminal, "Permitir_Albaran_EnMesas") Or shItemBoolean(rowTerminal, "Facturas_En_Una_Sola_Serie")) Then
                Dim rowTerSerieFacAlb As DsTerminales.TerminalesSeriesRow = tbTerminalesSeries.FindByTerminalTipoMovimiento(Terminal, 2)
                If rowTerSerieFacAlb IsNot Nothing Then
                    rowTerSerieFacAlb.Serie = rowSerie.Serie
                    rowTerSerieFacAlb.Impresora = shItemDecimal(rowTerminal, "Impresora_FacturasAlbaranes")
                    rowTerSerieFacAlb.ImpresoraComprobante = 0D
                    rowTerSerieFacAlb.ImpresoraOpcional = 0D
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles regularisation sub-lines, sales tariffs and offline connection details. Each pair of
    ''' branches passes data from one table to another through class fields: tbRegularizaciones_Sub,
    ''' diClienteTarifa, and the parallel server arrays with maxContaOffLine. The source table must
    ''' be converted first: Regularizaciones_Lineas before Regularizaciones_Sublineas, Clientes
    ''' before the three sales headers, and Config_ComuOffline before Terminales.
    ''' </summary>
    Private Function fConversionDatosTraspasoCot_Dep_Tpv(ByVal Instancia As CapaUtil.zClsAplicacion.Conversion, ByVal NombreTabla As String, ByVal Tabla As DataTable) As String
        Dim ver As Integer = 0
        Dim indexDt As Integer = -1
        Dim Serialn As Decimal = 0

        If NombreTabla = "Regularizaciones_Lineas" Then
            ' A new sub-line table on each call. Every line is marked with Desglose False and
            ' copied into exactly one sub-line numbered 1, which goes through
            ' zDatos.ControlaNulosFila before being added.
            tbRegularizaciones_Sub = New CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_SublineasDataTable
            For Each rowReg As DataRow In Tabla.Select
                Instancia.ItemBoolean(rowReg, "Desglose") = False
                Dim rowSub As DataRow = tbRegularizaciones_Sub.NewRow
                zDatos.CopiaDataRow(rowSub, rowReg)
                Instancia.ItemDecimal(rowSub, "Sublinea") = 1
                zDatos.ControlaNulosFila(rowSub)
                tbRegularizaciones_Sub.Rows.Add(rowSub)
            Next
        End If

        If NombreTabla = "Regularizaciones_Sublineas" Then
            If tbRegularizaciones_Sub IsNot Nothing Then
                ' The sub-lines built from the lines are merged in and the holder is dropped, so a
                ' second Sublineas table in the same run adds nothing.
                Tabla.Merge(tbRegularizaciones_Sub)
                tbRegularizaciones_Sub.Clear()
                tbRegularizaciones_Sub = Nothing
            End If
        End If

        If NombreTabla = "Clientes" Then
            For Each fRow As DataRow In Tabla.Select
                Dim fcliente As Decimal = Instancia.ItemDecimal(fRow, "Codigo", 0)
                Dim fTarifa As Decimal = Instancia.ItemDecimal(fRow, "Tarifa_Cliente", 0)
                ' For a repeated client code, the first row's tariff is kept and later rows are
                ' ignored.
                If Not diClienteTarifa.ContainsKey(fcliente) Then
                    diClienteTarifa.Add(fcliente, fTarifa)
                End If
            Next
        End If

        If NombreTabla = "PedidosVenta_Cabecera" Then
            For Each fRow As DataRow In Tabla.Select
                Dim fcliente As Decimal = Instancia.ItemDecimal(fRow, "Codigo_Cliente", 0)
                Dim fTarifa As Decimal
                ' Each order header's Tarifa_Venta is replaced by its client's tariff from the
                ' Clientes table, or by 0 when the client was not seen, overwriting any value the
                ' header had.
                If diClienteTarifa.ContainsKey(fcliente) Then
                    fTarifa = diClienteTarifa(fcliente)
                Else
                    fTarifa = 0
                End If
                Instancia.ItemDecimal(fRow, "Tarifa_Venta", 0) = fTarifa
            Next
        End If

        If NombreTabla = "PresupuestosVenta_Cabecera" Then
            For Each fRow As DataRow In Tabla.Select
                Dim fcliente As Decimal = Instancia.ItemDecimal(fRow, "Codigo_Cliente", 0)
                Dim fTarifa As Decimal
                ' Same lookup and overwrite as for orders.
                If diClienteTarifa.ContainsKey(fcliente) Then
                    fTarifa = diClienteTarifa(fcliente)
                Else
                    fTarifa = 0
                End If
                Instancia.ItemDecimal(fRow, "Tarifa_Venta", 0) = fTarifa
            Next
        End If

        If NombreTabla = "AlbaranesVenta_Cabecera" Then
            For Each fRow As DataRow In Tabla.Select
                Dim fcliente As Decimal = Instancia.ItemDecimal(fRow, "Codigo_Cliente", 0)
                Dim fTarifa As Decimal
                ' Same lookup and overwrite as for orders. fConversionDatosGeneral also handles
                ' this table, for a different column.
                If diClienteTarifa.ContainsKey(fcliente) Then
                    fTarifa = diClienteTarifa(fcliente)
                Else
                    fTarifa = 0
                End If
                Instancia.ItemDecimal(fRow, "Tarifa_Venta", 0) = fTarifa
            Next
        End If

        ' Rows are read sorted by Codigo, and each new code opens one slot in six parallel arrays,
        ' grown with ReDim Preserve. Because Serialn starts at 0, rows with code 0 are never
        ' recorded, and repeats of a code are skipped. Example: codes 0, 3, 3, 7 fill slot 0 with
        ' one of the code-3 rows and slot 1 with code 7, leaving maxContaOffLine at 1.
        If NombreTabla = "Config_ComuOffline" Then
            For Each rowReg As DataRow In Tabla.Select("", "Codigo")
                Dim fcodigo As Decimal = Instancia.ItemDecimal(rowReg, "Codigo", 0)
                If fcodigo <> Serialn Then
                    Serialn = fcodigo
                    indexDt += 1
                    If indexDt = 0 Then
                        diContadorServidor = New Decimal(indexDt) {}
                        diDireccionServidorDB = New String(indexDt) {}
                        dbOpcionesAvanSql = New Boolean(indexDt) {}
                        diInstanciaServidorSql = New String(indexDt) {}
                        diUser = New String(indexDt) {}
                        diPass = New String(indexDt) {}
                    Else
                        ReDim Preserve diContadorServidor(indexDt)
                        ReDim Preserve diDireccionServidorDB(indexDt)
                        ReDim Preserve dbOpcionesAvanSql(indexDt)
                        ReDim Preserve diInstanciaServidorSql(indexDt)
                        ReDim Preserve diUser(indexDt)
                        ReDim Preserve diPass(indexDt)
                    End If
                    diContadorServidor(indexDt) = fcodigo
                    diDireccionServidorDB(indexDt) = Instancia.ItemString(rowReg, "ServidorSQL", "")
                    dbOpcionesAvanSql(indexDt) = Instancia.ItemBoolean(rowReg, "OpcionesAvan", False)
                    diInstanciaServidorSql(indexDt) = Instancia.ItemString(rowReg, "InstanciaSQL", "")
                    diUser(indexDt) = Instancia.ItemString(rowReg, "Usuario", "")
                    diPass(indexDt) = Instancia.ItemString(rowReg, "Password", "")
                End If
            Next
            ' With no rows, indexDt stays at -1 and the arrays are not created; the Terminales
            ' loops from 0 to -1 then do not run.
            maxContaOffLine = indexDt
        End If

        ' All ten CAT and TAC connection fields are cleared on every row. Direccion_Terminal_Red
        ' picks the slot for the CAT fields and Direccion_Central_Red the slot for the TAC fields,
        ' each by a linear search that stops at the first match. Continuing the example above,
        ' Direccion_Terminal_Red 7 finds slot 1 and copies code 7's server, options, instance,
        ' user and password. A value of 0, or one with no slot, leaves the fields empty.
        If NombreTabla = "Terminales" Then
            For Each rowReg As DataRow In Tabla.Select
                Instancia.ItemString(rowReg, "ServidorSQLCAT") = ""
                Instancia.ItemBoolean(rowReg, "OpcionesAvanCAT") = False
                Instancia.ItemString(rowReg, "InstanciaSQLCAT") = ""
                Instancia.ItemString(rowReg, "UsuarioCAT") = ""
                Instancia.ItemString(rowReg, "PasswordCAT") = ""
                Instancia.ItemString(rowReg, "ServidorSQLTAC") = ""
                Instancia.ItemBoolean(rowReg, "OpcionesAvanTAC") = False
                Instancia.ItemString(rowReg, "InstanciaSQLTAC") = ""
                Instancia.ItemString(rowReg, "UsuarioTAC") = ""
                Instancia.ItemString(rowReg, "PasswordTAC") = ""

                Serialn = Instancia.ItemDecimal(rowReg, "Direccion_Terminal_Red", 0D)
                If Serialn > 0 Then
                    For ver = 0 To maxContaOffLine
                        If Serialn = diContadorServidor(ver) Then
                            Instancia.ItemString(rowReg, "ServidorSQLCAT") = diDireccionServidorDB(ver)
                            Instancia.ItemBoolean(rowReg, "OpcionesAvanCAT") = dbOpcionesAvanSql(ver)
                            Instancia.ItemString(rowReg, "InstanciaSQLCAT") = diInstanciaServidorSql(ver)
                            Instancia.ItemString(rowReg, "UsuarioCAT") = diUser(ver)
                            Instancia.ItemString(rowReg, "PasswordCAT") = diPass(ver)
                            Exit For
                        End If
                    Next
                End If
                Serialn = Instancia.ItemDecimal(rowReg, "Direccion_Central_Red", 0D)
                If Serialn > 0 Then
                    For ver = 0 To maxContaOffLine
                        If Serialn = diContadorServidor(ver) Then
                            Instancia.ItemString(rowReg, "ServidorSQLTAC") = diDireccionServidorDB(ver)
                            Instancia.ItemBoolean(rowReg, "OpcionesAvanTAC") = dbOpcionesAvanSql(ver)
                            Instancia.ItemString(rowReg, "InstanciaSQLTAC") = diInstanciaServidorSql(ver)
                            Instancia.ItemString(rowReg, "UsuarioTAC") = diUser(ver)
                            Instancia.ItemString(rowReg, "PasswordTAC") = diPass(ver)
                            Exit For
                        End If
                    Next
                End If
            Next
        End If
        Return Nothing
    End Function
End Class
