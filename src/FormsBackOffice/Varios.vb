Namespace CapaNegocio

    ''' <summary>
    ''' Loading a combo from a query and showing a rapport (a text report) file.
    ''' </summary>
    Public Class _Varios

        ''' <summary>
        ''' Fills the combo with the rows the query returns, showing one column and keeping another
        ''' as the value; with ConVacio an empty item comes first.
        ''' </summary>
        Public Sub CargaCombo(ByVal Combo As ComboBox, ByVal ConsultaSQL As String, ByVal ColumnaMostrar As String, ByVal ColumnaValor As String, ByVal ConVacio As Boolean)
            Dim Tabla As New DataTable
            Using Ta As New CapaUtil.zTableAdapter
                Ta.FillRaw(Tabla, ConsultaSQL, True, True)
            End Using
            If ConVacio Then Tabla.Rows.InsertAt(Tabla.NewRow(), 0)
            Combo.DisplayMember = ColumnaMostrar
            Combo.ValueMember = ColumnaValor
            Combo.DataSource = Tabla
        End Sub

        ''' <summary>
        ''' Shows in the box the rapport the installer wrote (the file's text; nothing when it is
        ''' not there).
        ''' </summary>
        Public Sub CapturarArchivoRapport(ByVal Extension As String, ByVal Instalador As String, ByVal Visor As TextBox, ByVal Fichero As String)
            If IO.File.Exists(Fichero) Then
                Visor.Text = IO.File.ReadAllText(Fichero, System.Text.Encoding.Default)
            End If
        End Sub

    End Class

End Namespace
