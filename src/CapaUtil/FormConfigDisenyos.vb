Imports CapaUtil.zModImpresionDeclaracions
Imports System.IO
Imports System.Security.Cryptography
Imports Traducs.Traducs
Public Class FormConfigDisenyos

    ''' <summary>
    ''' Nothing means no file is current. abrirConfigDisenyo asks before dropping it, and
    ''' GrabarConfigDisenyo offers to overwrite it.
    ''' </summary>
    Private NombreFicheroGrabacion As String = Nothing

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    Public Sub abrirConfigDisenyo()
        ' With a file already open, the user must confirm before another is chosen; answering No
        ' leaves the form unchanged.
        If NombreFicheroGrabacion IsNot Nothing Then
            If zInterCU.MessageBoxQuestion(Traduc(22971).ToUpper + Environment.NewLine + Traduc(22972).ToUpper, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Reset first so a cancelled dialog leaves Nothing; File.Exists(Nothing) is False, so
            ' CargarCDS then keeps the current data.
            NombreFicheroGrabacion = Nothing
        End If
        OpenFileDialog1.Title = "cargar Configuración de disenyo"
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.Filter = "Archivos CDS (*.cds)|*.cds|Todos los archivos(*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.InitialDirectory = zClsAplicacion.Rutas.DatosGenerales

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            NombreFicheroGrabacion = OpenFileDialog1.FileName
        End If

        CargarCDS()
        Me.Text = "Configurador de Disenyos  --- " + NombreFicheroGrabacion
        Exit Sub

    End Sub

    ''' <summary>
    ''' Builds a FileStream, then a CryptoStream using the transform from Crypto.DameDesencriptador,
    ''' then a StreamReader, and replaces the dataset contents with ReadXml.
    ''' </summary>
    Private Sub CargarCDS()

        If File.Exists(NombreFicheroGrabacion) Then
            Dim fsr As New FileStream(NombreFicheroGrabacion, FileMode.OpenOrCreate, FileAccess.Read)
            Dim csr As CryptoStream = Nothing
            Dim lectorr As StreamReader = Nothing
            Try
                csr = New CryptoStream(fsr, Crypto.DameDesencriptador(), CryptoStreamMode.Read)
                lectorr = New StreamReader(csr)

                ' Clear first so rows from the previously loaded file are not merged with the new
                ' ones.
                Me.zDsImpresionConfigDisenyo.Clear()
                Me.zDsImpresionConfigDisenyo.ReadXml(lectorr)
            Finally
                ' Streams are closed innermost first (reader, crypto stream, file), and this
                ' happens even if ReadXml throws.
                If lectorr IsNot Nothing Then
                    lectorr.Close()
                    lectorr.Dispose()
                End If
                If csr IsNot Nothing Then
                    csr.Close()
                    csr.Dispose()
                End If
                fsr.Close()
                fsr.Dispose()
            End Try
            ' Select returns an array snapshot, so deleting rows inside the loop does not disturb
            ' the enumeration. Associated fields with a null Seccion, or one with no matching
            ' codSeccion in Seccion, are removed after every load.
            For Each componente As zDsConfiguracionDisenyo.CamposAsociadosRow In zDsImpresionConfigDisenyo.CamposAsociados.Select
                If componente.IsSeccionNull Then
                    componente.Delete()
                ElseIf zDsImpresionConfigDisenyo.Seccion.FindBycodSeccion(componente.Seccion) Is Nothing Then
                    componente.Delete()
                End If
            Next

        End If

    End Sub

    Public Sub GrabarConfigDisenyo()
        If NombreFicheroGrabacion IsNot Nothing Then
            ' Yes overwrites the current file; No opens the save dialog to choose a new name.
            If zInterCU.MessageBoxQuestion(Traduc(22973).ToUpper + NombreFicheroGrabacion.ToUpper + " ?", MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = System.Windows.Forms.DialogResult.No Then
                SaveFileDialog1.AddExtension = True
                SaveFileDialog1.DefaultExt = "cds"
                SaveFileDialog1.InitialDirectory = zClsAplicacion.Rutas.DatosGenerales
                SaveFileDialog1.Filter = "Archivos CDS (*.cds)|*.cds|Todos los archivos(*.*)|*.*"
                SaveFileDialog1.FilterIndex = 1
                SaveFileDialog1.RestoreDirectory = True
                SaveFileDialog1.ValidateNames = True
                SaveFileDialog1.CheckPathExists = True
                ' CheckFileExists is False so a name that does not exist yet is accepted.
                SaveFileDialog1.CheckFileExists = False
                SaveFileDialog1.Title = "GRABACIÓN DE CONFIGURACIÓN DE DISENYO"
                ' Cancelling the dialog exits without writing and keeps the previous file name.
                If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If
                NombreFicheroGrabacion = SaveFileDialog1.FileName
            End If
        Else ' NombreFicheroGrabacion Is Nothing
            SaveFileDialog1.AddExtension = True
            SaveFileDialog1.DefaultExt = "cds"
            SaveFileDialog1.InitialDirectory = zClsAplicacion.Rutas.DatosGenerales
            SaveFileDialog1.Filter = "Archivos CDS (*.cds)|*.cds|Todos los archivos(*.*)|*.*"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.ValidateNames = True
            SaveFileDialog1.CheckPathExists = True
            SaveFileDialog1.CheckFileExists = False
            SaveFileDialog1.Title = "GRABACIÓN DE CONFIGURACIÓN DE DISENYO"
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            NombreFicheroGrabacion = SaveFileDialog1.FileName
        End If

        GuardarCDS()
    End Sub

    ''' <summary>
    ''' Writes the dataset as XML through a StreamWriter into a CryptoStream using the transform
    ''' from Crypto.DameEncriptador; FileMode.Create truncates any existing file.
    ''' </summary>
    Private Sub GuardarCDS()

        Dim fs As FileStream = Nothing
        Dim cs As CryptoStream = Nothing
        Dim escritor As StreamWriter = Nothing
        Try
            fs = New FileStream(NombreFicheroGrabacion, FileMode.Create, FileAccess.Write)
            cs = New CryptoStream(fs, Crypto.DameEncriptador(), CryptoStreamMode.Write)
            escritor = New StreamWriter(cs)
            Me.zDsImpresionConfigDisenyo.WriteXml(escritor)
        Catch unae As UnauthorizedAccessException
            ' Access denied is reported to the user and not propagated; any other exception is
            ' rethrown after the Finally block runs.
            MessageBox.Show(unae.Message)

        Catch ex As Exception
            Throw ex

        Finally

            ' Closing the writer first flushes its buffer into the CryptoStream. Closing the
            ' CryptoStream next writes its final block before the file is closed; a different
            ' order would leave the file incomplete.
            If escritor IsNot Nothing Then
                escritor.Close()
                escritor.Dispose()
            End If

            If cs IsNot Nothing Then
                cs.Close()
                cs.Dispose()
            End If

            If fs IsNot Nothing Then
                fs.Close()
                fs.Dispose()
            End If

        End Try

    End Sub

    Private Sub SeccionBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SeccionBindingNavigatorSaveItem.Click
        GrabarConfigDisenyo()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        abrirConfigDisenyo()
    End Sub

    ''' <summary>
    ''' Applies one typed input to every selected cell in the associated-fields grid.
    ''' </summary>
    Private Sub ToolStripButtonCambiarColumna_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCambiarColumna.Click
        Dim nuevoValor As String
        Dim valorComparacion As String = ""
        Dim cambiarTexto As String = ""
        Dim Reemplazar As Boolean = False

        nuevoValor = InputBox("Introduzca un PIPE '|' para reempalzar cadenas Pe: precio1|precio2" +
                       vbCrLf +
                       "Introduzca Valor",
                       "NUEVO VALOR DE CELDAS")

        ' InputBox returns an empty string on Cancel, so both Cancel and an empty entry abort.
        If nuevoValor = "" Then
            Exit Sub
        End If

        ' For the input "precio1|precio2", trozos(0) is "precio1" and trozos(1) is "precio2". Each
        ' cell's text then has "precio1" replaced by "precio2". Without a pipe, the input itself
        ' becomes the new value.
        If nuevoValor.Contains("|") Then
            Dim trozos() As String = nuevoValor.Split("|"c)
            valorComparacion = trozos(0)
            cambiarTexto = trozos(1)
            Reemplazar = True
        End If

        For Each Fila As Infragistics.Win.UltraWinGrid.UltraGridCell In CamposAsociadosUltraGrid.Selected.Cells
            If Reemplazar Then
                nuevoValor = Fila.Value.ToString.Replace(valorComparacion, cambiarTexto)
            End If
            ' The cell's current value type picks the conversion. Integer cell 12 with "1|3" gives
            ' "32", then 32. For a Boolean cell, "1" gives True and any other integer gives False.
            If TypeOf Fila.Value Is Integer Then
                Fila.Value = CType(Integer.Parse(nuevoValor), Integer)
            ElseIf TypeOf Fila.Value Is Decimal Then
                Fila.Value = CType(Decimal.Parse(nuevoValor), Decimal)
            ElseIf TypeOf Fila.Value Is Boolean Then
                Fila.Value = CInt(nuevoValor) = 1
            Else
                Fila.Value = nuevoValor
            End If
        Next

        ' Commits the grid edits into the bound table and ends the BindingSource edit, so the
        ' dataset holds the new values before any save.
        CamposAsociadosUltraGrid.UpdateData()
        Me.CamposAsociadosBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Commits pending grid edits first so the copied rows include them.
    ''' </summary>
    Private Sub ToolStripCopiar_Click(sender As Object, e As EventArgs) Handles ToolStripCopiar.Click
        Me.CamposAsociadosUltraGrid.UpdateData()
        Me.CamposAsociadosBindingSource.EndEdit()
        Dim data As New zDsConfiguracionDisenyo.CamposAsociadosDataTable

        For Each Fila As Infragistics.Win.UltraWinGrid.UltraGridRow In CamposAsociadosUltraGrid.Selected.Rows
            ' ImportRow copies each selected row, keeping its values, into a new typed table,
            ' which is then placed on the clipboard.
            data.ImportRow(CType(Fila.ListObject, DataRowView).Row)
        Next

        Clipboard.Clear()
        Dim theFormat As DataFormats.Format = DataFormats.GetFormat(DataFormats.Serializable)
        Clipboard.SetDataObject(data)

    End Sub

    Private Sub ToolStripPegar_Click(sender As Object, e As EventArgs) Handles ToolStripPegar.Click


        ' Retrieves the table by the CamposAsociados table type and appends copies of its rows to
        ' the loaded dataset.
        If Clipboard.ContainsData(DataFormats.GetFormat(DataFormats.Serializable).Name) Then
            Try
                Dim data As zDsConfiguracionDisenyo.CamposAsociadosDataTable = CType(Clipboard.GetDataObject.GetData(zDsImpresionConfigDisenyo.CamposAsociados.GetType), zDsConfiguracionDisenyo.CamposAsociadosDataTable)

                For Each row As zDsConfiguracionDisenyo.CamposAsociadosRow In data
                    zDsImpresionConfigDisenyo.CamposAsociados.ImportRow(row)
                Next
            Catch ex As Exception
                zInterCU.MessageBoxOk("Error Pegando datos" + ex.ToString, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try

            ' The clipboard is cleared whether or not the paste succeeded.
            Clipboard.Clear()

        End If


    End Sub

    ''' <summary>
    ''' Scans every .CDS file in a chosen folder and logs fields mentioning IVA to text files under
    ''' c:\temp.
    ''' </summary>
    Private Sub ToolStripCargarGuardarMasivo_Click(sender As Object, e As EventArgs) Handles ToolStripCargarGuardarMasivo.Click
        If zInterCU.MessageBoxQuestion("no debe haber ningún diseño cargado durante este proceso ¿ desea Continuar ?".ToUpper, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) = System.Windows.Forms.DialogResult.Yes Then
            Me.FolderBrowserDialog1.SelectedPath = zClsAplicacion.Rutas.DatosGenerales
            If Me.FolderBrowserDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim Files() As String
                Dim Codigos As New List(Of Integer)
                Try
                    ' Each file is loaded into the same dataset, replacing whatever design is
                    ' open, which is why the user is warned. Binding is suspended so the grids do
                    ' not refresh for every file.
                    Me.CamposAsociadosBindingSource.SuspendBinding()
                    Me.SeccionBindingSource.SuspendBinding()

                    ' Output files are deleted at the start because the writes below append.
                    File.Delete("c:\temp\TraducsIvaDisenyos.txt")
                    File.Delete("c:\temp\TraducsIvaDisenyosCondiciones.txt")
                    File.Delete("c:\temp\CodTraducsDisenyo.txt")

                    Files = Directory.GetFiles(Me.FolderBrowserDialog1.SelectedPath, "*.CDS")
                    For Each fichero As String In Files
                        Me.NombreFicheroGrabacion = fichero
                        CargarCDS()

                        For Each campo As zDsConfiguracionDisenyo.CamposAsociadosRow In Me.zDsImpresionConfigDisenyo.CamposAsociados.Select

                            If Codigos.Contains(campo.CodTraduc) Then

                            ElseIf Codigos.Contains(campo.CodTraducResultado1) Then

                            End If

                            ' Each matching field appends a line such as
                            ' file|KeyCampo|NombreCampoAsociado|CodTraduc. Codigos keeps each code
                            ' to one line in CodTraducsDisenyo.txt. For example, code 100 found in
                            ' two files gives two detail lines but only one "100" line.
                            If campo.NombreCampoAsociado.Contains("IVA") Or campo.NombreCampoAsociado.Contains("I.V.A") Then
                                My.Computer.FileSystem.WriteAllText("c:\temp\TraducsIvaDisenyos.txt",
                                                                    $"{fichero}|{campo.KeyCampo}|{campo.NombreCampoAsociado}|{campo.CodTraduc}{vbCrLf}", True)
                                If Not Codigos.Contains(campo.CodTraduc) Then
                                    Codigos.Add(campo.CodTraduc)
                                    My.Computer.FileSystem.WriteAllText("c:\temp\CodTraducsDisenyo.txt",
                                                                    $"{campo.CodTraduc}{vbCrLf}", True)
                                End If
                            End If
                            ' Same logging for Resultado1, using CodTraducResultado1 and its own
                            ' detail file, but sharing the code list.
                            If campo.Resultado1.Contains("IVA") Or campo.Resultado1.Contains("I.V.A") Then
                                My.Computer.FileSystem.WriteAllText("c:\temp\TraducsIvaDisenyosCondiciones.txt",
                                                                    $"{fichero}|{campo.KeyCampo}|{campo.Resultado1}|{campo.CodTraducResultado1}{vbCrLf}", True)
                                If Not Codigos.Contains(campo.CodTraducResultado1) Then
                                    Codigos.Add(campo.CodTraducResultado1)
                                    My.Computer.FileSystem.WriteAllText("c:\temp\CodTraducsDisenyo.txt",
                                                                    $"{campo.CodTraducResultado1}{vbCrLf}", True)
                                End If
                            End If
                        Next
                    Next

                Catch ex As Exception
                    zInterCU.MessageBoxOk("Error: " + ex.ToString, zMsgBox.EstiloBasico.Medio, 0, False)
                Finally
                    ' Binding is resumed in reverse order inside Finally so the grids recover even
                    ' after an error.
                    Me.SeccionBindingSource.ResumeBinding()
                    Me.CamposAsociadosBindingSource.ResumeBinding()
                End Try
                ' Shown after the scan whether it completed or an error message was displayed.
                zInterCU.MessageBoxOk(Traduc(5280), zMsgBox.EstiloBasico.Medio, 0, False)
            End If


        End If
    End Sub
End Class
