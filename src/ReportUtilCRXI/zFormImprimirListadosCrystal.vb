Imports CapaUtil
Imports CapaUtil.zMsgBox
Imports CapaUtil.ToolStripRENVEREL
Imports CapaUtil.zClsTraducConfig
Imports CrystalDecisions.CrystalReports.Engine

Imports CrystalDecisions.Windows.Forms
Imports Traducs.Traducs

''' <summary>
''' Report preview form with export, ticket printing, A4 printing, chart switching and PDF e-mail.
''' Mostrar must be called after construction to load a report.
''' </summary>
Public Class zFormImprimirListadosCrystal
    Inherits FormBaseVisual
    Private NombreExportacion As String = ""    ' Va a almacenar el nombre del listado para el nombre de las exportaciones
    Private Documento As ReportDocument         ' Dentro aloja el documento CR
    Private RefListado As zClsListadoCrystal    ' Para el listado seleccionado que trae un objeto zClsListadoCrystal con todas sus funciones y directivas
    Private VeoGrafico As Boolean = False       ' Para controlar las vistas de grafico o imprimir
    Private ExporEspecial As Boolean = False    ' Nos indicara si tenemos una exportacion mas alla de un informe normal

    ''' <summary>
    ''' Passed straight to the per-page PDF export. It stays Nothing when Mostrar gets no list.
    ''' </summary>
    Private mListaExportacionesPag_a_Pag() As String
    'para controlar los informes especiales que nos pueden pedir. Informec por ejempli en encolumnado



    ' Exportaciones especiales
    Public Shared ExportacionExcel As Boolean   ' Exportacion especial Excel solo datos 
    ''' <summary>
    ''' Shared, so a value set here applies to every instance of this form, not only the next one
    ''' opened.
    ''' </summary>
    Public Shared ExportacionTxtEspecial As Boolean  ' Exportacion especial Txt para el informe 1322

    Public Const WM_NCLBUTTONDBLCLK As Integer = &HA3
    Public Const WM_NCHITTEST As Integer = &H84

    ''' <summary>
    ''' The title bar cannot maximize or restore the window on double-click, nor drag or resize it.
    ''' Every non-client hit test answers 1, the Win32 client-area code.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_NCLBUTTONDBLCLK Then Exit Sub
        If m.Msg = WM_NCHITTEST Then
            m.Result = New IntPtr(1)
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Public Sub Mostrar(ByVal Listado As zClsListadoCrystal, Optional ByVal ListaExportaciones() As String = Nothing)
        ' If the constructor could not create the Crystal objects, stop before any of them are
        ' used.
        If ExcepcionCrystalNoInstalado Then Exit Sub 'si no se vio bien el informe se sale;
        ' The designer list holds five formats at indexes 0 to 4, so this item lands at index 5.
        ' Exportar_Click relies on that position for Case 5.
        FormatoExp.Items.Add("Excel Sólo Datos") 'se añade a la lista desplegable

        ' informe especial
        If ExportacionTxtEspecial And Listado.NombreExportacion = "ListadoEspecial1322" Then
            Listado.TieneImpresionLineal = True

            Impresion.Text = "Exportacion Txt"
            ' From here on Impresion_Click calls ExportacionEspecial instead of printing.
            ExporEspecial = True
        End If

        NombreExportacion = Listado.NombreExportacion
        mListaExportacionesPag_a_Pag = ListaExportaciones


        RefListado = Listado
        Impresion.Enabled = Listado.TieneImpresionLineal    ' en determinados listados no nos permitiran impresión lineal 
        Graficos.Enabled = Listado.HayGrafico
        Graficos.Text = Traduc(841)
        VeoGrafico = False

        If zClsAplicacion.CadenaAplicacion.ToLower = "lite" Then
            EnvioMail.Visible = False
        End If


        ' The document is configured first and only then handed to the viewer, so the viewer shows
        ' the prepared report.
        Listado.ConfigurarDocumentoCrystal(Documento)
        Me.VisorCr.ReportSource = Documento

        Me.BringToFront()
        zInterCU.MostrarFormulario(Me, Nothing)

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salir.Click
        Me.Close()

    End Sub

    Private Sub Exportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exportar.Click
        ' para no spreadsheet heredada realmente hace xls
        Dim Extension_Basica As String = ""
        Dim Titulo As String = Traduc(5225)


        GrabarFichero.OverwritePrompt = True
        GrabarFichero.CheckPathExists = True
        GrabarFichero.OverwritePrompt = True

        Select Case FormatoExp.SelectedIndex
            Case 0      ' WORD
                GrabarFichero.Filter = "Word(*.doc)|*.doc|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".doc"
                Extension_Basica = "doc"
            Case 1      ' EXCEL
                GrabarFichero.Filter = "Excel(*.xls)|*.xls|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".xls"
                Extension_Basica = "xls"
            Case 2           'PDF
                GrabarFichero.Filter = "PDF(*.pdf)|*.pdf|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".pdf"
                Extension_Basica = "pdf"
            Case 3      ' TXT
                GrabarFichero.Filter = Traduc(7396) & "(*.txt)|*.txt|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".txt"
                Extension_Basica = "txt"
            Case 4      ' VARIAS PDF
                GrabarFichero.Filter = "PDF(*.pdf)|*.pdf|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".pdf"
                Extension_Basica = "pdf"
            Case 5      ' EXCEL SOLO DATOS
                GrabarFichero.Filter = "Excel(*.xls)|*.xls|" & Titulo & "(*.*)|*.*"
                GrabarFichero.FilterIndex = 0
                GrabarFichero.FileName = NombreExportacion & ".xls"
                Extension_Basica = "xls"
            Case Else
                zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(7377), MessageBoxIcon.Error)
                Exit Sub

        End Select

        GrabarFichero.InitialDirectory = zClsAplicacion.Rutas.DocumentosDigitales
        If GrabarFichero.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim Respuesta As DialogResult
        ' Every allowed extension has three letters, so the last three characters are compared.
        ' For example "Ventas.PDF" gives "pdf" and is accepted, while "Ventas.pdf.bak" is
        ' rejected. This blocks a different extension typed under the "*.*" filter.
        If GrabarFichero.FileName.Substring(GrabarFichero.FileName.Length - 3).ToLower <> Extension_Basica Then
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(7377), MessageBoxIcon.Error)
            Exit Sub
        Else
            zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(7380), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, Respuesta)
            If Respuesta = DialogResult.No Then Exit Sub

            ' The wait splash covers the export. It is hidden only after the Select finishes.
            Dim Espere As New SplashEspere
            Espere.zMostrar()
            Select Case FormatoExp.SelectedIndex
                Case 0      ' WORD
                    RefListado.ExportacionWord(Documento, GrabarFichero.FileName)
                Case 1      ' EXCEL
                    RefListado.ExportacionExcel(Documento, GrabarFichero.FileName)
                Case 2      ' PDF
                    RefListado.ExportacionPDF(Documento, GrabarFichero.FileName)
                Case 3      ' TXT
                    RefListado.ExportacionText(Documento, GrabarFichero.FileName)
                Case 4      ' Exportación de PDF's varios
                    RefListado.ExportacionPDF_PorPaginas(VisorCr, Documento, GrabarFichero.FileName, mListaExportacionesPag_a_Pag)
                Case 5      ' EXCEL
                    RefListado.ExportacionExcelSoloDatos(Documento, GrabarFichero.FileName)
            End Select
            Espere.zOcultar()
            Espere = Nothing

            Me.BringToFront()

        End If
    End Sub

    Private Sub Impresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Impresion.Click
        ' tema de la exportación especial
        ' aquí saco un mensaje y llamo al especial
        ' primero si es un informe especial hay problemas de visualización en impresion jet
        Dim Respuesta As DialogResult
        ' Normal reports print on the ticket printer. The 1322 special report runs its text export
        ' instead.
        If Not ExporEspecial Then
            Respuesta = zInterCU.MessageBoxRENVEREL(Traduc(7381), kdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Respuesta = DialogResult.No Then Exit Sub

            ' se comprueba que la impresora esté operativa
            RefListado.ImprimirInforme()
        Else
            Respuesta = zInterCU.MessageBoxRENVEREL(Traduc(14990), kdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Respuesta = DialogResult.No Then Exit Sub

            RefListado.ExportacionEspecial()
        End If
        Me.BringToFront()
    End Sub

    Private Sub ImpresionInkJet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpresionInkJet.Click
        Dim Respuesta As DialogResult


        ' A report and a numbered special listing each get their own confirmation and their own
        ' preparation before A4 printing.
        If RefListado.EsInforme Then
            Respuesta = zInterCU.MessageBoxRENVEREL(Traduc(7384), kdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If Respuesta = DialogResult.No Then Exit Sub
            RefListado.AntesDeImprimirInkjet(Documento, VisorCr)
        End If

        If RefListado.EsListadoEspecial Then
            If RefListado.HayQueNumerarInfEspecial Then
                Respuesta = zInterCU.MessageBoxRENVEREL(Traduc(7384), kdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If Respuesta = DialogResult.No Then Exit Sub
                RefListado.AntesDeImprimirInkjet(Documento, VisorCr)
            End If

        End If


        ' Disabled while printing because DoEvents below could otherwise process a second click
        ' and start a print during the first.
        Me.ImpresionInkJet.Enabled = False

        Me.Refresh()
        Me.BringToFront()
        ' Lets the form repaint and come to the front before the print dialog blocks the UI
        ' thread.
        Application.DoEvents()
        Me.VisorCr.PrintReport()
        Me.ImpresionInkJet.Enabled = True

        Me.Refresh()
        Application.DoEvents()
        Me.BringToFront()

    End Sub

    Private Sub Graficos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Graficos.Click
        If RefListado.EsInforme And RefListado.HayGrafico Then
            If Not VeoGrafico Then  ' si se está viendo un informe normal
                ' ponermos el boton enable de impression a false
                Impresion.Enabled = False

                RefListado.ConfigurarDocumentoCrystalGrafico(Documento)
                Me.VisorCr.ReportSource = Documento
                VeoGrafico = True
                Graficos.Text = zClsString.PrimeraEnMayusculas(Traduc(7385))
            Else   ' si se está visualizando el grafico
                ' Returning to the report restores the ticket button from the listing's own
                ' setting.
                Impresion.Enabled = RefListado.TieneImpresionLineal
                ' The same ReportDocument is reconfigured on each toggle, not replaced.
                RefListado.ConfigurarDocumentoCrystal(Documento)
                Me.VisorCr.ReportSource = Documento
                VeoGrafico = False

                Graficos.Text = zClsString.PrimeraEnMayusculas(Traduc(841))
            End If
        End If
        Me.BringToFront()
    End Sub

    Private Sub zFormImprimirListados_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on in the designer, so the form sees Alt+F4 before any child control does.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            ' SI SE PRODUJO UNA PULSACION DE ALT+F4
            ' PROCEDEMOS A bloquearla
            e.Handled = True ' Para que no entre con el ALT+F4 y desactive la aplicación
        End If

    End Sub


    Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Releases the Crystal document before the base close handling runs.
        Documento.Dispose()
        Documento = Nothing

        MyBase.OnFormClosing(e)
    End Sub

    Protected Sub TraducirFormulario()
        'se traduce el formulario
        Me.Exportar.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(2309))
        Me.FormatoExp.Text = Traducs.Traducs.Traduc(7346)
        Me.Graficos.Text = Traducs.Traducs.Traduc(7347)
        Me.ImpresionInkJet.Text = Traducs.Traducs.Traduc(7348)
        Me.Impresion.Text = Traducs.Traducs.Traduc(7349)
        Me.Text = Traducs.Traducs.Traduc(5494).ToUpper
        Me.Salir.Text = Traducs.Traducs.Traduc(608)

    End Sub

    Private Sub zFormImprimirListados_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.BringToFront()
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        Try
            ' Any failure creating the Crystal document or viewer lands in the Catch. It sets the
            ' flag that makes Mostrar return at once.
            Documento = New ReportDocument
            InitializeComponent()
            TraducirFormulario()
        Catch ex As Exception
            ExcepcionCrystalNoInstalado = True
            zInterCU.MessageBoxOk("ERROR SAP CRYSTAL REPORTS", MessageBoxIcon.Error)

        End Try
    End Sub
    Dim ExcepcionCrystalNoInstalado As Boolean

#Region "FUNCION PARA EL ENVIO DE PDF POR MAIL..."
    Private Sub EnvioMail_Click(sender As Object, e As EventArgs) Handles EnvioMail.Click
        ' Queremos lanzar el email
        ' Vamos a hacer el trabajo previo de hacerle una exportación a un directorio temporal que tengo en el servidor
        Dim Respuesta As DialogResult
        Respuesta = zInterCU.MessageBoxRENVEREL("¿DESEA ENVIAR EL INFORME POR EMAIL?", kdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If Respuesta = DialogResult.No Then Exit Sub

        ' The PDF goes to the application's temp folder under the report name. Only that file
        ' name, without the folder, is passed to the mail routine.
        GrabarFichero.FileName = zClsAplicacion.Rutas.Temp & "\" & NombreExportacion & ".pdf"
        Dim ruta As String
        ruta = zClsAplicacion.Rutas.Logs


        RefListado.ExportacionPDF(Documento, GrabarFichero.FileName)
        RefListado.EnviarInformePDFPorMail(NombreExportacion & ".pdf")
        Me.BringToFront()
    End Sub
#End Region


End Class
