Imports CapaUtil
Imports Traducs
Imports System.IO
Imports System.Drawing.Printing
Imports CapaRecursos.BotonNaranja

''' <summary>
''' Form para ver los archivos de rapports con extensiones .txt
''' </summary>
''' <remarks></remarks>
Partial Public Class ReportViewerForm
    Inherits FormBaseVisualConPie

    Dim mrFichero As StreamReader
    Dim mscString As String 'cadena origen en el centrado
    Private Sub FormVisor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Owner = FuncionesPublicas.FormularioPadre
        Dim obj As New CapaNegocio._Varios
        obj.CargaCombo(Me.ReportCombo, "EXEC Recursos_Ficheros_Basicos @TABLA='RAPPORTS_CMB'", "T4E_LITERAL", "T4E_LITERAL", False)
        CargarTextosIdioma()
        ' Setting the index fires SelectedIndexChanged, which enables CargarButton, so the button
        ' stays enabled after this line. An empty list throws here.
        ReportCombo.SelectedIndex = 0
        CargarButton.Enabled = True
    End Sub
    Private Sub ReportCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ReportCombo.SelectedIndexChanged
        ' Any change of selection allows loading again.
        CargarButton.Enabled = True
    End Sub

    Private Sub CargarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargarButton.Click
        Dim sExt As String
        Dim inst As String
        Dim obj As CapaNegocio._Varios

        ' Limpiar cuadro de texto
        VisorTextBox.Clear()

        ' Obtener extension del archivo
        sExt = GetExtension()

        ' Obtener instalador
        inst = GetInstaller()

        ' Obtener archivo y mostrarlo al usuario
        obj = New CapaNegocio._Varios
        ' The file path is the base directory plus "impressions\rapports\" plus the combo text, so
        ' the shown name must be the exact file name.
        obj.CapturarArchivoRapport(sExt, inst, VisorTextBox, Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory + "impressions\" + "rapports\" + ReportCombo.Text))

    End Sub

    Private Sub ImprimirButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirButton.Click
        Dim oPD As PrintDocument
        Dim oPS As PrinterSettings

        oPD = New PrintDocument()
        oPD.PrinterSettings.Copies = 1
        oPS = New PrinterSettings

        With PrintDialog
            .PrintToFile = False
            .AllowPrintToFile = False
            .Document = oPD
            .AllowSelection = True
            .AllowSomePages = True
            .PrinterSettings.Copies = 1
            .PrinterSettings.DefaultPageSettings.Landscape = False
            .PrinterSettings.PrintRange = Printing.PrintRange.AllPages
            ' Cancelling the dialog leaves before anything is sent to the printer.
            If .ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        End With

        ImprimirDirecto2(Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory + "impressions\" + "rapports\" + ReportCombo.Text), oPD.PrinterSettings)

        oPS = Nothing
        oPD = Nothing
    End Sub
#Region "Utiles"
    ''' <summary>
    ''' Obtener extension del fichero
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetExtension() As String
        Dim nameFile As String = ReportCombo.Text
        ' Takes the last three characters, so "ABC.txt" gives "txt". Names shorter than three
        ' characters throw.
        Return nameFile.Substring(nameFile.Length - 3, 3)
    End Function

    ''' <summary>
    ''' Obtener nombre del instalador que genera el rapport basandose en el elemento seleccionado del combo
    ''' </summary>
    ''' <returns>Nombre del instalador</returns>
    ''' <remarks></remarks>
    Private Function GetInstaller() As String
        Dim nameFile As String = ReportCombo.Text
        ' Takes the text before the first dot, so "ABC.txt" gives "ABC". A name with no dot makes
        ' IndexOf return -1, and Substring throws.
        Return nameFile.Substring(0, nameFile.IndexOf("."))
    End Function

    ''' <summary>
    ''' Texto auxiliar para centrar textos
    ''' </summary>
    ''' <param name="lit"></param>
    ''' <param name="lineas">El texto tiene sus lineas separadas por el tag <br/></param>
    ''' <returns></returns>
    ''' <remarks></remarks> 
    Private Function LineasCentrar(ByVal lit As String, ByVal lineas As Integer, Optional ByVal asteriscos As Boolean = True) As String
        Dim espacios As String
        'Obtenemos las lineas de la cadena
        mscString = lit
        ' All four casings of "<br/>" become CRLF. Forms with a space, such as "<br />", are left
        ' as they are.
        mscString = Replace(mscString, "<BR/>", vbCr & vbLf)
        mscString = Replace(mscString, "<br/>", vbCr & vbLf)
        mscString = Replace(mscString, "<Br/>", vbCr & vbLf)
        mscString = Replace(mscString, "<bR/>", vbCr & vbLf)
        espacios = " "
        ' The result always starts with a new line and one space.
        Return vbNewLine & espacios & mscString

    End Function
#End Region
#Region "Textos"
#Region "CargarTextosIdioma()"
    ''' <summary>
    ''' Carga los textos que tiene en el Idioma y los presenta en el Formulario.
    ''' </summary>
    Private Sub CargarTextosIdioma()
        Label1.Text = "Rapport"
    End Sub
#End Region
#End Region
End Class
