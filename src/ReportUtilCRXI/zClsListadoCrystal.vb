Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

''' <summary>
''' A listing shown through Crystal Reports. It is written from its callers
''' (zFormImprimirListadosCrystal and the listings of CapaDatosProcesos that inherit it).
''' The listing fills its data (GenerarDatos, EnlazarListado), names its layout
''' file (FicheroCrystal) and marks the parameters the report gets (PasarAVisor); MostrarDatos opens
''' the preview form, which configures the document and exports it through the members below.
''' </summary>
Public Class zClsListadoCrystal
    Inherits CapaUtil.zClsListado

    ' No initial values here: the Inicializar hooks of a derived listing run from the base
    ' constructor, before field initializers of this class would.
    Public FicheroCrystal As String             ' Fichero .rpt del listado, en DirectorioTrabajo
    Public FicheroCrystalGrafico As String      ' Fichero .rpt del gráfico del listado
    Public TieneImpresionLineal As Boolean      ' Permite la impresión en la impresora de tickets
    Public HayGrafico As Boolean                ' El listado tiene un gráfico
    Public HayQueNumerarInfEspecial As Boolean  ' El listado especial se numera antes de imprimir en A4

    Protected Overrides Sub MostrarDatos()
        Dim Frm As New zFormImprimirListadosCrystal
        Frm.Mostrar(Me)
    End Sub

    ''' <summary>
    ''' Loads the listing's layout and hands it the bound data (sublistings by name) and the
    ''' parameters marked PasarAVisor.
    ''' </summary>
    Public Overridable Sub ConfigurarDocumentoCrystal(ByVal Documento As ReportDocument)
        CargarDocumento(Documento, FicheroCrystal)
    End Sub

    Public Overridable Sub ConfigurarDocumentoCrystalGrafico(ByVal Documento As ReportDocument)
        CargarDocumento(Documento, FicheroCrystalGrafico)
    End Sub

    Private Sub CargarDocumento(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.Load(Path.Combine(DirectorioTrabajo(), Fichero))

        For i As Integer = 0 To DatosListado.GetUpperBound(0)
            Dim Origen As Object = DatosListado(i).DatosSet
            If Origen Is Nothing Then Origen = DatosListado(i).Datos
            If Origen Is Nothing Then Continue For
            If i = 0 Then
                Documento.SetDataSource(Origen)
            Else
                Documento.Subreports(DatosListado(i).Nombre).SetDataSource(Origen)
            End If
        Next

        If Parametros IsNot Nothing Then
            For Each Par As ClsParametro In Parametros
                If Par.PasarAVisor Then Documento.SetParameterValue(Par.Identificador, Par.Valor)
            Next
        End If
    End Sub

    Public Sub ExportacionWord(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.ExportToDisk(ExportFormatType.WordForWindows, Fichero)
    End Sub

    Public Sub ExportacionExcel(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.ExportToDisk(ExportFormatType.Excel, Fichero)
    End Sub

    Public Sub ExportacionExcelSoloDatos(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.ExportToDisk(ExportFormatType.ExcelRecord, Fichero)
    End Sub

    Public Sub ExportacionPDF(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.ExportToDisk(ExportFormatType.PortableDocFormat, Fichero)
    End Sub

    Public Sub ExportacionText(ByVal Documento As ReportDocument, ByVal Fichero As String)
        Documento.ExportToDisk(ExportFormatType.Text, Fichero)
    End Sub

    ''' <summary>
    ''' One PDF per page of the report shown in Visor, in the folder of Fichero. Page n takes the
    ''' n-th name of ListaExportaciones; pages without a name take Fichero's name and the page number.
    ''' </summary>
    Public Sub ExportacionPDF_PorPaginas(ByVal Visor As CrystalReportViewer, ByVal Documento As ReportDocument, ByVal Fichero As String, ByVal ListaExportaciones() As String)
        Visor.ShowLastPage()
        Dim nPaginas As Integer = Visor.GetCurrentPageNumber()
        Visor.ShowFirstPage()

        Dim Carpeta As String = Path.GetDirectoryName(Fichero)
        For nPagina As Integer = 1 To nPaginas
            Dim Nombre As String
            If ListaExportaciones IsNot Nothing AndAlso nPagina <= ListaExportaciones.Length Then
                Nombre = ListaExportaciones(nPagina - 1)
            Else
                Nombre = Path.GetFileNameWithoutExtension(Fichero) & "_" & nPagina
            End If
            If Not Nombre.ToLower.EndsWith(".pdf") Then Nombre &= ".pdf"

            Dim Opciones As New PdfRtfWordFormatOptions
            Opciones.FirstPageNumber = nPagina
            Opciones.LastPageNumber = nPagina
            Opciones.UsePageRange = True
            Dim Destino As New DiskFileDestinationOptions
            Destino.DiskFileName = Path.Combine(Carpeta, Nombre)
            Documento.ExportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            Documento.ExportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            Documento.ExportOptions.ExportFormatOptions = Opciones
            Documento.ExportOptions.ExportDestinationOptions = Destino
            Documento.Export()
        Next
    End Sub

    ''' <summary>
    ''' Hook run before A4 printing of a report or of a special listing that is numbered; a listing
    ''' that needs it overrides it.
    ''' </summary>
    Public Overridable Sub AntesDeImprimirInkjet(ByVal Documento As ReportDocument, ByVal Visor As CrystalReportViewer)
    End Sub

    ''' <summary>
    ''' The preview form exports the PDF to the application's temp folder first and passes its
    ''' file name; a listing that offers sending by e-mail overrides it.
    ''' </summary>
    Public Overridable Sub EnviarInformePDFPorMail(ByVal NombreFichero As String)
    End Sub

End Class
