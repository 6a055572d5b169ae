' Lets the user edit the list of companies (a code and a description each) in a grid and save it
' back to the company file. Seleccionar loads the file into the Empresas table, keeps a copy in
' EmpresasOriginales, shows the form, then copies the edited table into EmpresasFinales and
' reports whether saving succeeded. Column edits are flagged as they happen, and the save button
' adds checks across rows before writing the file and, when a company is active, its default
' entry.
Imports Traducs.Traducs

Public Class FormMultiempresaDefinicion
    Private Foco As zClsFoco = New zClsFoco
    ''' <summary>
    ''' Stays False unless btnGrabar_Click reaches its end, so closing by any other route reports no
    ''' save.
    ''' </summary>
    Private BotonGrabar As Boolean
    ''' <summary>
    ''' Declared WithEvents so Empresas_ColumnChanged runs for edits made to whatever table is
    ''' assigned here.
    ''' </summary>
    Private WithEvents Empresas As DsMultiempresa.EmpresasDataTable
    Private _EmpresasOriginales As DsMultiempresa.EmpresasDataTable = New DsMultiempresa.EmpresasDataTable
    Private _EmpresasFinales As DsMultiempresa.EmpresasDataTable = New DsMultiempresa.EmpresasDataTable
    Public ReadOnly Property EmpresasOriginales() As DsMultiempresa.EmpresasDataTable
        Get
            Return _EmpresasOriginales
        End Get
    End Property
    Public ReadOnly Property EmpresasFinales() As DsMultiempresa.EmpresasDataTable
        Get
            Return _EmpresasFinales
        End Get
    End Property

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        TraducirFormulario()
        TraducirFlex()

    End Sub

    Public Sub Seleccionar(ByRef HeGrabado As Boolean)
        Empresas = DsMultiempresa.Empresas

        Foco.AddGrid(UG, zModTipos.TipoRes.GridEditable, Nothing)
        Foco.AddGridR(UG, "Codigo", zModTipos.TipoRes.Numerico6, Nothing, Nothing)
        Foco.AddGridR(UG, "Descripcion", zModTipos.TipoRes.Ninguna, "", Nothing)
        Foco.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        Foco.AsignarModoEdicion(zModTipos.TipoModoMto.xLibre, True)

        ' The snapshot is taken before the default row below is added, so an empty file leaves
        ' EmpresasOriginales empty.
        zClsMultiempresa.recuperar_fichero_empresas(Empresas)
        zDatos.CopiarTabla(EmpresasOriginales, Empresas, "", "Codigo")
        ' Seeds company 1 because zValidaTabla refuses to save a list without code 1.
        If Empresas.Rows.Count = 0 Then
            Empresas.AddEmpresasRow(1, Traduc(9842))
        End If
        If zClsAplicacion.CadenaEmpresaDescripcion <> "" Then
            lblEmpresaActiva.Text = String.Format(Traduc(9848), zClsAplicacion.CadenaEmpresaId, zClsAplicacion.CadenaEmpresaDescripcion)
        Else
            lblEmpresaActiva.Text = String.Format(Traduc(9850))
        End If
        zInterCU.MostrarFormulario(Me, Nothing)
        ' Read after the form has been shown, so it holds the outcome of the buttons pressed
        ' there.
        HeGrabado = BotonGrabar
        zDatos.CopiarTabla(EmpresasFinales, Empresas, "", "Codigo")
    End Sub

    Private Sub Ayuda_Click(sender As Object, e As EventArgs) Handles Ayuda.Click
        zClsAyuda.Mostrar(956)
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        ' Any answer other than No discards the edits and closes.
        If zInterCU.MessageBoxQuestion(Traduc(9863), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.No Then
            BotonGrabar = False
            Me.Close()
        End If
    End Sub

    Private Sub btnGrabar_Click(sender As Object, e As EventArgs) Handles btnGrabar.Click
        Dim Res As String
        ' Relies on the column errors set in Empresas_ColumnChanged, so invalid codes or blank
        ' descriptions stop the save before the checks across rows.
        If Empresas.HasErrors Then
            zInterCU.MessageBoxOk(Traduc(9864), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If
        Res = zValidaTabla()
        If Res <> "" Then
            zInterCU.MessageBoxOk(Traduc(9865) & " " & Res, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        ' Run before the confirmation so the table written by grabar_fichero_empresas is the
        ' rebuilt one.
        zOrdenarDataTable()
        If zInterCU.MessageBoxQuestion(Traduc(9867), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.No Then Return
        Res = zClsMultiempresa.grabar_fichero_empresas(Empresas, "")
        If Res <> "" Then
            zInterCU.MessageBoxOk(Traduc(9868) & " " & Res, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        ' The default company is written only when one is active. Each failure returns early,
        ' leaving the form open and BotonGrabar False.
        If zClsAplicacion.CadenaEmpresaDescripcion <> "" Then
            Res = zClsMultiempresa.grabar_empresaXdefecto(Empresas, zClsAplicacion.CadenaEmpresaId, "")
            If Res <> "" Then
                zInterCU.MessageBoxOk(Traduc(9871) & " " & Res, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Return
            End If
        End If
        BotonGrabar = True
        Me.Close()
    End Sub

    Private Sub Empresas_ColumnChanged(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Empresas.ColumnChanged
        ' Clears any earlier error first, so correcting a value removes its flag.
        e.Row.SetColumnError(e.Column, "")
        If e.Column.ColumnName = "Codigo" Then
            ' Codes must be positive: 0 or -3 gets an error, and so does an empty cell.
            If IsDBNull(e.ProposedValue) OrElse CInt(e.ProposedValue) <= 0 Then e.Row.SetColumnError(e.Column, Traduc(5840))
        End If
        If e.Column.ColumnName = "Descripcion" Then
            If IsDBNull(e.ProposedValue) OrElse CStr(e.ProposedValue).Trim = "" Then e.Row.SetColumnError(e.Column, Traduc(9873))
        End If
    End Sub
    ''' <summary>
    ''' Returns "" when valid, or else only the message for the first failing check: missing code 1,
    ''' then missing active company, then repeated codes.
    ''' </summary>
    Private Function zValidaTabla() As String
        Dim Fila As DsMultiempresa.EmpresasRow
        Dim Id1 As Boolean
        Dim IdActiva As Boolean
        Dim IdsRepes As String = ""
        Dim Lista As List(Of Integer) = New List(Of Integer)
        For Each Fila In Empresas
            If Fila.Codigo = 1 Then Id1 = True
            If Fila.Codigo = CInt(zClsAplicacion.CadenaEmpresaId) Then IdActiva = True
            If Lista.Contains(Fila.Codigo) = False Then
                Lista.Add(Fila.Codigo)
            Else
                If IdsRepes = "" Then
                    IdsRepes = Fila.Codigo.ToString
                Else
                    IdsRepes = IdsRepes & "," & Fila.Codigo.ToString
                End If
            End If
        Next
        If Id1 = False Then
            Return Traduc(9877)
        End If
        ' The active company only has to be present when one is set.
        If IdActiva = False AndAlso zClsAplicacion.CadenaEmpresaDescripcion <> "" Then
            Return Traduc(9878)
        End If
        If IdsRepes <> "" Then
            Return Traduc(9879) & " " & IdsRepes
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Copies the rows into a new table and back, passing "Codigo" both ways, so Empresas keeps the
    ''' same object while its rows are rebuilt.
    ''' </summary>
    Private Sub zOrdenarDataTable()
        Dim Aux As DsMultiempresa.EmpresasDataTable = New DsMultiempresa.EmpresasDataTable

        zDatos.CopiarTabla(Aux, Empresas, "", "Codigo")
        zDatos.CopiarTabla(Empresas, Aux, "", "Codigo")
    End Sub

    Private Sub btnBorrarLinea_Click(sender As Object, e As EventArgs) Handles btnBorrarLinea.Click
        If UG.ActiveRow Is Nothing = False Then
            ' Selected rows are deleted with the grid's own action. Otherwise only the active row
            ' is selected and deleted, without the grid's confirmation prompt.
            If UG.Selected.Rows.Count > 0 Then
                UG.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.DeleteRows)
            Else
                UG.ActiveRow.Selected = True
                UG.ActiveRow.Delete(False)
            End If
        End If
    End Sub

#Region "Traduir"
    Protected Overridable Sub TraducirFormulario()
        Ayuda.Text = Traduc(583).ToUpper
        btnBorrarLinea.Text = Traduc(1566).ToUpper
        btnCancelar.Text = Traduc(577).ToUpper
        btnGrabar.Text = Traduc(1454).ToUpper
        Me.Text = Traduc(9822)

        ' Placeholder text, replaced in Seleccionar by the active company's text.
        lblEmpresaActiva.Text = Traduc(5297)
    End Sub
    Private Sub TraducirFlex()
        With UG.DisplayLayout.Bands(0)
            .Columns("Codigo").Header.Caption = Traduc(3428)
            .Columns("Descripcion").Header.Caption = Traduc(51)
        End With
    End Sub
#End Region
End Class
