' Drives ReportUtilCRXI's Crystal listing class through a test subclass whose working folder is a
' fresh temp directory holding a one-byte CrVentas.rpt. Listado builds the input as a caller
' would: a main table bound with EnlazarListado, a sub-listing table, and two parameters of which
' only the one flagged True should reach the report. Each test then configures a ReportDocument
' from the listing and checks an export, the modal preview or the page-by-page PDF split, deleting
' the temp folder at the end. The shared constructor sets the application's active connection
' before any test runs, since a listing needs it.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Imports ReportUtilCRXI
Imports Xunit

' The jobs ReportUtilCRXI gives its callers: a Crystal listing's report from the data it was given, exported.
' (The .rpt layout itself can't be read here; the stand-in lays out the data as rows.)
Public Class ReportUtilCRXITests

    ' A listing as CapaDatosProcesos's are written: its layout file, its data and the parameters for the report.
    Private Class ListadoDePrueba
        Inherits zClsListadoCrystal
        ''' <summary>
        ''' Set through the object initializer in Listado; DirectorioTrabajo returns it, so
        ''' FicheroCrystal is looked up in the per-test folder.
        ''' </summary>
        Public Carpeta As String
        Public Overrides Function DirectorioTrabajo() As String
            Return Carpeta
        End Function
    End Class

    ' A listing keeps a table adapter on the active connection, which the program's start
    ' (zClsAplicacion.InicializarConexion) sets: here one to the SQL stand-in's address (not opened).
    Shared Sub New()
        ' Only set when no connection is active yet, so one already set earlier in the same
        ' process is kept.
        If CapaUtil.zClsAplicacion.ConexionActiva Is Nothing Then
            Dim ds As New CapaUtil.DsConexionesRemotas()
            Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
            Dim conexion As New CapaUtil.zClsAplicacion.ConexBdp(fila)
            conexion.BaseDatosConexion = "TpvNet"
            ' mConexActiva is private and shared, so reflection writes it directly instead of
            ' going through the program's start-up.
            GetType(CapaUtil.zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        End If
    End Sub

    Private Shared Function NuevaCarpeta() As String
        ' A GUID-named folder keeps repeated or parallel runs from sharing files.
        Dim d As String = Path.Combine(Path.GetTempPath(), "crxi_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        ' The layout file only has to exist under FicheroCrystal's name; it is written as a single
        ' zero byte.
        File.WriteAllBytes(Path.Combine(d, "CrVentas.rpt"), New Byte() {0})
        Return d
    End Function

    Private Shared Function Listado(carpeta As String, filas As Integer) As ListadoDePrueba
        Dim dt As New DataTable("Ventas")
        dt.Columns.Add("Articulo", GetType(String))
        dt.Columns.Add("Unidades", GetType(Integer))
        ' Row i holds "Articulo" & i with i units, e.g. filas = 2 gives Articulo1/1 and
        ' Articulo2/2, the rows the export asserts search for.
        For i As Integer = 1 To filas
            dt.Rows.Add("Articulo" & i, i)
        Next
        Dim emp As New DataTable("Camareros")
        emp.Columns.Add("Nombre", GetType(String))
        emp.Rows.Add("Lucia")

        Dim l As New ListadoDePrueba With {.Carpeta = carpeta, .FicheroCrystal = "CrVentas.rpt", .NombreExportacion = "Ventas"}
        l.EnlazarListado(dt)
        ' The sub-listing is bound under the name Empleado, which the text export shows as the
        ' [Empleado] section.
        l.EnlazarSublistado("Empleado", emp)
        l.AsignarParametro("Titulo", "Ventas de marzo", True)
        ' The False flag keeps this parameter out of the report; the text export's DoesNotContain
        ' check confirms it.
        l.AsignarParametro("SoloParaElFiltro", "no va al informe", False)
        Return l
    End Function

    <Fact>
    Public Sub ElInformeSeExportaConLosDatosYParametrosDados()
        Dim carpeta As String = NuevaCarpeta()
        Dim l As ListadoDePrueba = Listado(carpeta, 2)
        Using doc As New ReportDocument
            ' The document gets its layout, data and parameters here, and every export below reads
            ' from this one configured document.
            l.ConfigurarDocumentoCrystal(doc)
            Dim txt As String = Path.Combine(carpeta, "Ventas.txt")
            l.ExportacionText(doc, txt)
            Dim texto As String = File.ReadAllText(txt)
            Assert.Contains("Titulo: Ventas de marzo", texto)
            Assert.DoesNotContain("SoloParaElFiltro", texto)
            Assert.Contains("Articulo2 2", texto)
            Assert.Contains("[Empleado]", texto)
            Assert.Contains("Lucia", texto)

            Dim pdf As String = Path.Combine(carpeta, "Ventas.pdf")
            l.ExportacionPDF(doc, pdf)
            ' A single-byte code page reads each PDF byte as one character, so strings inside the
            ' file can be matched with StartsWith and Contains.
            Dim bytes As String = File.ReadAllText(pdf, Text.Encoding.GetEncoding(28591))
            Assert.StartsWith("%PDF-", bytes)
            Assert.Contains("(Articulo1 1)", bytes)

            Dim xls As String = Path.Combine(carpeta, "Ventas.xls")
            l.ExportacionExcelSoloDatos(doc, xls)
            ' The data-only Excel export is checked as tab-separated lines: a header of column
            ' names, then one line per row, with neither parameters nor the sub-listing.
            Assert.Equal({"Articulo" & vbTab & "Unidades", "Articulo1" & vbTab & "1", "Articulo2" & vbTab & "2"}, File.ReadAllLines(xls))
        End Using
        Directory.Delete(carpeta, True)
    End Sub

    <Fact>
    Public Sub ElListadoSeVeEnSuVistaPrevia()
        Dim carpeta As String = NuevaCarpeta()
        Dim l As ListadoDePrueba = Listado(carpeta, 2)
        Dim informe As ReportDocument = Nothing
        Dim ticks As Integer = 0
        ' The preview is modal: a timer reads it once it is up and closes it (bounded wait).
        Using t As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   ' The form is found among the application's open forms because
                                   ' Visualizar does not hand it back.
                                   Dim f As zFormImprimirListadosCrystal = System.Windows.Forms.Application.OpenForms.OfType(Of zFormImprimirListadosCrystal)().FirstOrDefault()
                                   If f IsNot Nothing AndAlso f.Visible Then
                                       Dim visor As CrystalReportViewer = CType(f.Controls.Find("VisorCr", True).Single(), CrystalReportViewer)
                                       informe = CType(visor.ReportSource, ReportDocument)
                                       Assert.EndsWith("CrVentas.rpt", informe.FileName)
                                       f.Close()
                                   ElseIf ticks > 100 AndAlso f IsNot Nothing Then
                                       f.Close()
                                   End If
                               End Sub
            t.Start()
            l.Visualizar(False)
            t.Stop()
        End Using
        Assert.NotNull(informe)
        Directory.Delete(carpeta, True)
    End Sub

    <Fact>
    Public Sub ElPdfPorPaginasDaUnFicheroPorPaginaConLosNombresDados()
        Dim carpeta As String = NuevaCarpeta()
        ' 100 rows with the parameter and the subreport make two pages.
        Dim l As ListadoDePrueba = Listado(carpeta, 100)
        Using doc As New ReportDocument, visor As New CrystalReportViewer
            l.ConfigurarDocumentoCrystal(doc)
            visor.ReportSource = doc
            ' The names array covers only the first page, so page 1 is written as Local1.pdf and
            ' page 2 falls back to the base name plus _2, Ventas_2.pdf.
            l.ExportacionPDF_PorPaginas(visor, doc, Path.Combine(carpeta, "Ventas.pdf"), New String() {"Local1"})
            ' The per-page export leaves the viewer back on page 1.
            Assert.Equal(1, visor.GetCurrentPageNumber())
        End Using
        Dim enc = Text.Encoding.GetEncoding(28591)
        Dim p1 As String = File.ReadAllText(Path.Combine(carpeta, "Local1.pdf"), enc)
        Dim p2 As String = File.ReadAllText(Path.Combine(carpeta, "Ventas_2.pdf"), enc)
        Assert.Contains("(Articulo1   1)", p1)
        Assert.DoesNotContain("(Articulo100 100)", p1)
        Assert.Contains("(Articulo100 100)", p2)
        Assert.Contains("(Lucia)", p2)
        ' No third file shows that the two pages were all the export wrote.
        Assert.False(File.Exists(Path.Combine(carpeta, "Ventas_3.pdf")))
        Directory.Delete(carpeta, True)
    End Sub

End Class
