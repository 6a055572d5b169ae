' Exports postal code rows whose CPOTer value falls in a user-chosen range as separator-delimited
' lines. The export folder is loaded from the application's "Poblacion" setting on each activation
' and saved back on close. The button handler validates input and fills blank bounds. It then runs
' the query and builds the lines inside a transaction, and the ExportOk field tells it whether to
' show the success message.
Option Strict Off
Option Explicit On
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports CapaUtil.Utilidades.Sistema
Imports CapaDatos

Public Class ExportPopulationsForm

    Private ClsFoco As zClsFoco
    ''' <summary>
    ''' Cleared at the start of each export and set True only after the loop and EndTransaction
    ''' complete.
    ''' </summary>
    Private ExportOk As Boolean

    Private Sub ExportPopulationsForm_Activated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the label shows the stored setting whenever the form
        ' regains focus; FormClosing writes it back to the same key.
        PathLabel.TextoAlfanumerico = UTIL.Aplic.DirectorioExpor("Poblacion")

    End Sub

    Private Sub ExportPopulationsForm_FormClosing(ByVal Sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        UTIL.Aplic.DirectorioExpor("Poblacion") = PathLabel.TextoAlfanumerico
    End Sub

    Private Sub FormExportarPoblaciones_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The separator is one character and defaults to ";" below. The bounds take up to six
        ' numeric digits, matching the 000000 and 999999 fallbacks used for blank bounds.
        SeparatorEditor.tipo = vbString
        SeparatorEditor.CharacterCasing = vbUpperCase
        SeparatorEditor.MaxLength = 1
        FromPostalCodeEditor.tipo = vbNumeric
        ToPostalCodeEditor.tipo = vbNumeric
        FromPostalCodeEditor.MaxLength = 6
        ToPostalCodeEditor.MaxLength = 6
        FromPostalLabel.cfg02_TablaLectura = "CPOStal"
        FromPostalLabel.cfg03_ColumnaLectura = "CPOTer"
        FromPostalLabel.cfg04_ColumnaMostrar = "CPOTer"
        ToPostalLabel.cfg02_TablaLectura = "CPOstal"
        ToPostalLabel.cfg03_ColumnaLectura = "CPOTer"
        ToPostalLabel.cfg04_ColumnaMostrar = "CPOTer"
        FromPostalSearch.Cfg01_ControlEnlace = FromPostalCodeEditor
        FromPostalSearch.Cfg02_TablaSQL = "CPOStal"
        FromPostalSearch.Cfg03_ColumnasSQL = "CPOStal, CPOTer"
        ToPostalSearch.Cfg01_ControlEnlace = ToPostalCodeEditor
        ToPostalSearch.Cfg02_TablaSQL = "CPOStal"
        ToPostalSearch.Cfg03_ColumnasSQL = "CPOStal, CPOTer"

        SeparatorEditor.TextoAlfanumerico = ";"
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        ' For example, a blank From with To 28100 exports 0 through 28100, while From 30000 with
        ' To 28000 fails the check below and nothing is exported.
        If FromPostalCodeEditor.TextoAlfanumerico = "" Then FromPostalCodeEditor.TextoAlfanumerico = "000000"
        If ToPostalCodeEditor.TextoAlfanumerico = "" Then ToPostalCodeEditor.TextoAlfanumerico = "999999"
        If CInt(FromPostalCodeEditor.TextoAlfanumerico) > CInt(ToPostalCodeEditor.TextoAlfanumerico) Then
            ShowInformation(Me, "El valor del código postal inferior no puede ser superior al valor del código postal superior")
            Exit Sub
        End If
        If PathLabel.TextoAlfanumerico = "" Then
            ShowInformation(Me, "DEBE INTRODUCIR UNA RUTA DONDE EXPORTAR EL FICHERO")
            PathBrowseButton.Focus()
            Exit Sub
        End If
        If SeparatorEditor.TextoAlfanumerico = "" Then
            ShowInformation(Me, "DEBE INTRODUCIR UN CARÁCTER SEPARADOR")
            SeparatorEditor.Focus()
            Exit Sub
        End If

        ' The buttons are hidden so they can't be clicked mid-run, and Refresh paints the label
        ' before the synchronous export blocks the UI thread.
        HelpButton.Visible = False
        ExportButton.Visible = False
        ExitButton.Visible = False

        ExportingLabel.Visible = True
        ExportingLabel.Refresh()
        ExportardatosSql()
        ExportingLabel.Visible = False
        ExitButton.Visible = True
        HelpButton.Visible = True
        ExportButton.Visible = True
        If ExportOk Then ShowInformation(Me, "PROCESO DE EXPORTACIÓN FINALIZADO. EL FICHERO SE HA CREADO EN LA RUTA INDICADA EN PARÁMETROS.")
    End Sub
    Private Sub ExportardatosSql()
        Dim MyTransaction As New zClsTransaction
        Dim MyReader As CapaUtilDB.zClsCnMSSQLServer.zDbDataReader = Nothing
        ExportOk = False
        Try
            Dim SqlCad As String
            Dim MVListadoLinea As String

            SqlCad = "SELECT *"
            SqlCad &= " FROM CPOSTal "
            ' Both bounds are concatenated as numbers, so the range is inclusive at both ends.
            SqlCad &= " WHERE CPOTer BETWEEN " & FromPostalCodeEditor.ValorNumerico & " AND " & ToPostalCodeEditor.ValorNumerico


            MyReader = MyTransaction.DB.SqlSentenceExecuteReader(SqlCad)
            ' If the query fails, nothing is written and the method returns after telling the user.
            If MyTransaction.DB.Errores.Activado Then
                MyTransaction.RollBack()
                ShowInformation(Me, "NO SE HA PODIDO LEER LA TABLA DE CÓDIGOS POSTALES. NO SE HA CREADO EL FICHERO.")
                Exit Sub
            End If

            If MyReader IsNot Nothing Then
                While MyReader.Read
                    MVListadoLinea = ""
                    ' Rows with CPOTer = -1 take their text from CPONOm with the last argument 0;
                    ' all others use CPODes with 4. Each line is CPOTer, CPOCpos, that text,
                    ' CPOTPa and CPOPro joined by the separator.
                    Select Case MyReader.Item("CPOTer")
                        Case -1 : MVListadoLinea = MyReader.Item("CPOTer") & SeparatorEditor.TextoAlfanumerico & MyReader.Item("CPOCpos") & _
                                SeparatorEditor.TextoAlfanumerico & rutinaDatosVarios(MyReader.Item("CPONOm"), 40, 0)
                        Case Else : MVListadoLinea = MyReader.Item("CPOTer") & SeparatorEditor.TextoAlfanumerico & MyReader.Item("CPOCpos") & _
                                    SeparatorEditor.TextoAlfanumerico & rutinaDatosVarios(MyReader.Item("CPODes"), 40, 4)
                    End Select

                    MVListadoLinea = MVListadoLinea & SeparatorEditor.TextoAlfanumerico & MyReader.Item("CPOTPa") & SeparatorEditor.TextoAlfanumerico & _
                        MyReader.Item("CPOPro")
                    Me.Write(MVListadoLinea)
                End While
            End If

            MyReader.Close()
            MyTransaction.EndTransaction()
            ExportOk = True

        Catch ex As Exception
            ' The reader is closed if it was opened and the transaction is rolled back. ExportOk
            ' stays False, so the click handler shows no success message.
            If MyReader IsNot Nothing Then MyReader.Close()
            MyTransaction.RollBack()
            ShowErrorException(Me, ex)
        End Try
    End Sub

End Class
