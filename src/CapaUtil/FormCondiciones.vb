' Edits the conditional formatting of one print element: result rows in table Operacion share one
' Codigo, and each owns condition rows in Condiciones linked by LineaOperacion, shown as bands 0
' and 1 of one grid. Callers construct the form, pass the dataset to EstablecerDsCondiciones and
' the field picker to AsignarCamposAsociados, then call Seleccionar, which needs the picker. Grid
' selection, the New/Save/Delete buttons and the picker all act on the two remembered rows, and
' each handler re-sets which panels and buttons are usable. Closing is refused while a new row is
' open or a result lacks conditions; otherwise the element receives the Codigo.
Imports Traducs.Traducs

Public Class FormCondiciones
    Inherits FormBaseVisualConPie


#Region "Inicializacion"
    ''' <summary>
    ''' Translation runs after InitializeComponent because it writes captions into controls and grid
    ''' bands that the designer creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        TraducirFormulario()
        TraducirFlex()


        ' Each associate button and its matching clear button share a Tag, so the two shared click
        ' handlers can tell from the sender alone whether Operator 1, Operator 2 or the result is
        ' targeted.
        ButtonOperador1Asociado.Tag = EnumBotonCampoAsociadoPulsado.Operador1
        ButtonOperador2Asociado.Tag = EnumBotonCampoAsociadoPulsado.Operador2
        ButtonResultadoAsociado.Tag = EnumBotonCampoAsociadoPulsado.ResultadoCondicion

        ButtonBorrarCampoAsociadoOperador1.Tag = EnumBotonCampoAsociadoPulsado.Operador1
        ButtonBorrarCampoAsociadoOperador2.Tag = EnumBotonCampoAsociadoPulsado.Operador2
        ButtonBorrarCampoAsociado.Tag = EnumBotonCampoAsociadoPulsado.ResultadoCondicion
    End Sub

    ''' <summary>
    ''' Binds the three binding sources to the shared dataset and fills the CodDesc lookup with its
    ''' coded, translated entries.
    ''' </summary>
    Public Sub EstablecerDsCondiciones(ByVal dsCondiciones As DsDisenyoCondiciones)
        DsDisenyoCondiciones = dsCondiciones
        OperacionBindingSource.DataSource = dsCondiciones
        OperacionCondicionesBindingSource.DataSource = dsCondiciones
        CodDescBindingSource.DataSource = dsCondiciones

        ' Twelve rows are added below, so a dataset that already holds exactly twelve CodDesc
        ' rows, for example one passed in again for another element, does not get a second copy.
        If dsCondiciones.CodDesc.Count <> 12 Then
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(0, Traduc(6550))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(1, Traduc(6551))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(2, Traduc(6553))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(3, Traduc(6555))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(4, Traduc(6552))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(5, Traduc(6554))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(7, Traduc(6557))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(8, Traduc(6561))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(9, Traduc(6558))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(10, Traduc(6562))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(11, Traduc(6556))
            DsDisenyoCondiciones.CodDesc.AddCodDescRow(12, Traduc(6560))
        End If
    End Sub

    ''' <summary>
    ''' The picker is kept in a WithEvents field so its InsertarCampo event reaches
    ''' mFormCamposAsociados_InsertarCampo; the same instance serves all three associate buttons.
    ''' </summary>
    Public Sub AsignarCamposAsociados(ByVal FormCamposAsociados As FormCampoAsociado)
        mFormCamposAsociados = FormCamposAsociados
        mFormCamposAsociados.CierreDirectoEnEleccion = True
    End Sub

#End Region

#Region "Declaraciones"

    Private WithEvents mFormCamposAsociados As FormCampoAsociado
    ''' <summary>
    ''' Element being edited: read for its section, title, condition code and default font, colours
    ''' and alignment, and given its final code when the form closes.
    ''' </summary>
    Private mElementoOrigen As zIImpresionElementos

    ''' <summary>
    ''' Codigo shared by every Operacion row of the current element; it filters the grid and is part
    ''' of each row lookup.
    ''' </summary>
    Private mCodigoCondicion As Integer
    ''' <summary>
    ''' Result row being edited; set by grid selection or by New Result, cleared on delete, and used
    ''' as the parent when a new condition is added.
    ''' </summary>
    Private mdrResultadoSeleccionado As DsDisenyoCondiciones.OperacionRow
    ''' <summary>
    ''' Condition row being edited; the target of operator field picks and of the condition Save and
    ''' Delete buttons.
    ''' </summary>
    Private mdrCondicionSeleccionada As DsDisenyoCondiciones.CondicionesRow

    ''' <summary>
    ''' Cached captions: the condition delete button compares its text with sBorrar to tell a delete
    ''' of a saved condition, which asks first, from a cancel of a new one, which does not.
    ''' </summary>
    Private sBorrar As String
    Private sCancelar As String

    Private Enum EnumBotonCampoAsociadoPulsado
        Operador1
        Operador2
        ResultadoCondicion
    End Enum
    ''' <summary>
    ''' Remembers which associate button opened the picker, because the InsertarCampo event carries
    ''' only the picked field.
    ''' </summary>
    Private BotonCampoAsociadoPulsado As EnumBotonCampoAsociadoPulsado
#End Region

#Region "Evento Seleccionar Existente"
    ''' <summary>
    ''' Prepares the form for one element and shows it, with nothing selected and only New Result
    ''' enabled. The title shows the associated field name, or the element text when there is none.
    ''' </summary>
    Public Sub Seleccionar(ByVal Elemento As zIImpresionElementos)
        mFormCamposAsociados.CodSeccion = Elemento.zCodSeccion
        mElementoOrigen = Elemento

        GroupBoxResultado.Enabled = False
        TellaNoBotonResultadoNuevo.Enabled = True
        TellaNoBotonResultadoBorrar.Enabled = False
        TellaNoBotonResultadoGuardar.Enabled = False

        GroupBoxCondicion.Visible = False
        TellaNoBotonCondicionBorrar.Enabled = False
        TellaNoBotonCondicionNueva.Enabled = False
        TellaNoBotonCondicionGuardar.Enabled = False

        If String.IsNullOrEmpty(Elemento.zNombreCampoAsociado) Then
            Text = Traduc(11024) & " --- " & Elemento.zTexto & " ---"
        Else
            Text = Traduc(11024) & " --- " & Elemento.zNombreCampoAsociado & " ---"
        End If


        ' A code below 1 means the element has no conditions yet, so a code one above the highest
        ' existing Codigo is taken. With codes 3 and 7 present, the descending sort puts 7 first
        ' and the new code is 8; an empty table gives 1.
        If Elemento.zCodCondiciones < 1 Then
            'settear nuevo codigo
            Dim rows() As DataRow
            rows = DsDisenyoCondiciones.Operacion.Select("", "Codigo DESC")
            If rows.Length > 0 Then
                mCodigoCondicion = CInt(rows(0)("Codigo")) + 1
            Else
                mCodigoCondicion = 1
            End If
        Else
            mCodigoCondicion = Elemento.zCodCondiciones
        End If


        ' Limits the grid to this element's results; the Select calls elsewhere add Codigo for the
        ' same reason.
        OperacionBindingSource.Filter = String.Format("Codigo = {0}", mCodigoCondicion)
        ResultadoColorFondoTellaNoEditorColor.Color = Color.White
        OperacionTellaNoGrid.Rows.ExpandAll(True)

        ' Rows are removed only through the Delete buttons, which also remove a result's
        ' conditions and reset the panels.
        OperacionTellaNoGrid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        zInterCU.MostrarFormulario(Me, Nothing)
    End Sub
#End Region

#Region "Evento Seleccionar en OperacionTellaNoGrid"


    ''' <summary>
    ''' Mirrors the stored Estilo flags onto the four style boxes. FontStyle flags are Bold 1,
    ''' Italic 2, Underline 4 and Strikeout 8, so Estilo 5 checks items 0 and 2. Each SetItemChecked
    ''' that changes a box raises ItemCheck, which rebuilds Estilo from the boxes and writes it
    ''' back.
    ''' </summary>
    Private Sub OperacionTellaNoGrid_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles OperacionTellaNoGrid.AfterSelectChange
        If mdrResultadoSeleccionado IsNot Nothing Then
            Dim Estilo As FontStyle = CType(mdrResultadoSeleccionado.Estilo, FontStyle)
            ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(0, (Estilo And FontStyle.Bold) > 0)
            ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(1, (Estilo And FontStyle.Italic) > 0)
            ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(2, (Estilo And FontStyle.Underline) > 0)
            ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(3, (Estilo And FontStyle.Strikeout) > 0)
        End If
    End Sub

    ''' <summary>
    ''' Runs before the selection changes, so the remembered rows, panels and buttons are set from
    ''' the row about to be selected.
    ''' </summary>
    Private Sub OperacionTellaNoGrid_BeforeSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeSelectChangeEventArgs) Handles OperacionTellaNoGrid.BeforeSelectChange
        If e.NewSelections.Rows.Count < 1 Then Exit Sub
        Dim Row As Infragistics.Win.UltraWinGrid.UltraGridRow = e.NewSelections.Rows(0)
        ' Band 1 is a condition: its parent row's Linea, with the current Codigo, finds the owning
        ' result, and the binding source moves onto the condition so the detail editors show it.
        ' Only the condition panel stays editable.
        If Row.Band.Index = 1 Then
            Dim Condicion() As DataRow = DsDisenyoCondiciones.Operacion.Select(String.Format("Linea = {0} AND Codigo = {1}", Row.ParentRow.Cells("Linea").Value.ToString(), mCodigoCondicion))
            If Condicion.Length = 1 Then
                mdrResultadoSeleccionado = CType(Condicion(0), DsDisenyoCondiciones.OperacionRow)
            End If

            Dim index As Integer = OperacionCondicionesBindingSource.Find("Linea", Row.Cells("Linea").Value)
            If index >= 0 Then
                OperacionCondicionesBindingSource.EndEdit()
                OperacionCondicionesBindingSource.Position = index
            End If

            ' A condition is matched by its own Linea plus its parent result's Linea, which it
            ' holds in LineaOperacion.
            Dim rows() As DataRow = DsDisenyoCondiciones.Condiciones.Select(String.Format("Linea = {0} AND LineaOperacion = {1}", Row.Cells("Linea").Value.ToString(), mdrResultadoSeleccionado.Linea))
            mdrCondicionSeleccionada = CType(rows(0), DsDisenyoCondiciones.CondicionesRow)
            ' Operator 2 free text is editable only while no field is associated with it; the
            ' result text follows the same rule below.
            Operador2TextoTellaNoEditorTexto.Enabled = String.IsNullOrEmpty(mdrCondicionSeleccionada.Operador2KeyCampo)
            GroupBoxCondicion.Visible = True
            TellaNoBotonCondicionNueva.Enabled = False
            TellaNoBotonCondicionGuardar.Enabled = True
            TellaNoBotonCondicionBorrar.Enabled = True
            GroupBoxResultado.Enabled = False
            TellaNoBotonResultadoNuevo.Enabled = False
            TellaNoBotonResultadoGuardar.Enabled = False
            TellaNoBotonResultadoBorrar.Enabled = False
            TellaNoBotonCondicionBorrar.Text = zClsString.PrimeraEnMayusculas(Traduc(876))
        ElseIf Row.Band.Index = 0 Then
            Dim Resultado() As DataRow = DsDisenyoCondiciones.Operacion.Select(String.Format("Linea = {0} AND Codigo = {1}", Row.Cells("Linea").Value.ToString(), mCodigoCondicion))
            mdrResultadoSeleccionado = CType(Resultado(0), DsDisenyoCondiciones.OperacionRow)

            ' The result text is typed only when the result has no associated field.
            ResultadoTextoTellaNoEditorTexto.Enabled = String.IsNullOrEmpty(mdrResultadoSeleccionado.KeyCampo)

            GroupBoxResultado.Enabled = True
            TellaNoBotonResultadoGuardar.Enabled = True
            TellaNoBotonResultadoBorrar.Enabled = True

            TellaNoBotonResultadoNuevo.Enabled = True
            GroupBoxCondicion.Visible = False
            TellaNoBotonCondicionNueva.Enabled = True
            TellaNoBotonCondicionGuardar.Enabled = False
            TellaNoBotonCondicionBorrar.Enabled = False
        End If
    End Sub
#End Region

#Region "PropietadesResultado"
    ''' <summary>
    ''' ItemCheck fires before CheckedIndices reflects the click, so the loop skips the clicked
    ''' index and takes its new state from e.NewValue instead. Example: Bold checked and Italic
    ''' clicked on gives Bold from the loop and Italic from NewValue, Estilo 3; unchecking a lone
    ''' Bold gives Regular, 0. The preview's font flags are cleared first so a removed style also
    ''' disappears from it.
    ''' </summary>
    Private Sub ResultadoEstiloEstiloFuenteCheckedListBox_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ResultadoEstiloEstiloFuenteCheckedListBox.ItemCheck
        If mdrResultadoSeleccionado IsNot Nothing Then
            Dim Estilo As FontStyle = System.Drawing.FontStyle.Regular
            ResultadoTextoTellaNoEditorTexto.SuspendLayout()
            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.False
            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.False
            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.False
            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Strikeout = Infragistics.Win.DefaultableBoolean.False
            For Each a As Integer In ResultadoEstiloEstiloFuenteCheckedListBox.CheckedIndices
                If a <> e.Index Then
                    Select Case a
                        Case 0
                            Estilo = Estilo Or System.Drawing.FontStyle.Bold
                            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
                        Case 1
                            Estilo = Estilo Or System.Drawing.FontStyle.Italic
                            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.True
                        Case 2
                            Estilo = Estilo Or System.Drawing.FontStyle.Underline
                            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
                        Case 3
                            Estilo = Estilo Or System.Drawing.FontStyle.Strikeout
                            ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Strikeout = Infragistics.Win.DefaultableBoolean.True
                    End Select
                End If
            Next
            If e.NewValue = CheckState.Checked Then
                Select Case e.Index
                    Case 0
                        Estilo = Estilo Or System.Drawing.FontStyle.Bold
                        ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
                    Case 1
                        Estilo = Estilo Or System.Drawing.FontStyle.Italic
                        ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Italic = Infragistics.Win.DefaultableBoolean.True
                    Case 2
                        Estilo = Estilo Or System.Drawing.FontStyle.Underline
                        ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Underline = Infragistics.Win.DefaultableBoolean.True
                    Case 3
                        Estilo = Estilo Or System.Drawing.FontStyle.Strikeout
                        ResultadoTextoTellaNoEditorTexto.Appearance.FontData.Strikeout = Infragistics.Win.DefaultableBoolean.True
                End Select
            End If
            ResultadoTextoTellaNoEditorTexto.ResumeLayout()
            OperacionBindingSource.EndEdit()
            ' The rebuilt flags are stored as an integer, the same form the selection handler
            ' casts back to FontStyle.
            mdrResultadoSeleccionado.Estilo = CInt(Estilo)
        End If
    End Sub



    ''' <summary>
    ''' Normal and disabled fore colours are set alike because the preview is disabled whenever the
    ''' result uses an associated field.
    ''' </summary>
    Private Sub ResultadoColorLetraTellaNoEditorColor_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultadoColorLetraTellaNoEditorColor.ColorChanged
        ResultadoTextoTellaNoEditorTexto.Appearance.ForeColor = ResultadoColorLetraTellaNoEditorColor.Color
        ResultadoTextoTellaNoEditorTexto.Appearance.ForeColorDisabled = ResultadoColorLetraTellaNoEditorColor.Color
    End Sub

    Private Sub ResultadoColorFondoTellaNoEditorColor_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultadoColorFondoTellaNoEditorColor.ColorChanged
        ResultadoTextoTellaNoEditorTexto.Appearance.BackColor = ResultadoColorFondoTellaNoEditorColor.Color
        ResultadoTextoTellaNoEditorTexto.Appearance.BackColorDisabled = ResultadoColorFondoTellaNoEditorColor.Color
    End Sub

    Private Sub ResultadoAlineacionTellaNoEditorOption_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResultadoAlineacionTellaNoEditorOption.ValueChanged
        ' Option values 0, 1 and 2, which ResultadoNuevo sets for left or default, centred and
        ' right, are shifted by one into HAlign.
        ResultadoTextoTellaNoEditorTexto.Appearance.TextHAlign = CType(CInt(ResultadoAlineacionTellaNoEditorOption.Value) + 1, Infragistics.Win.HAlign)
    End Sub

#End Region

#Region "PropiedadesCampoAsociado"
    ''' <summary>
    ''' Stores the target from the button's Tag for the InsertarCampo handler, then opens the field
    ''' picker modally.
    ''' </summary>
    Private Sub ButtonAsociado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonResultadoAsociado.Click, ButtonOperador2Asociado.Click, ButtonOperador1Asociado.Click
        BotonCampoAsociadoPulsado = CType(CInt(CType(sender, Control).Tag), EnumBotonCampoAsociadoPulsado)
        mFormCamposAsociados.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the picked field's name, table key, field key and, for Operator 1 and the result, its
    ''' format string into the row chosen by the last associate button, then commits. The matching
    ''' free-text editor is disabled because the value now comes from the field.
    ''' </summary>
    Private Sub mFormCamposAsociados_InsertarCampo(ByVal Panel As zIImpresionElementos) Handles mFormCamposAsociados.InsertarCampo
        Select Case BotonCampoAsociadoPulsado
            Case EnumBotonCampoAsociadoPulsado.Operador1
                mdrCondicionSeleccionada.Operador1Texto = Panel.zNombreCampoAsociado
                mdrCondicionSeleccionada.Operador1KeyTabla = Panel.zKeyTablaAsociada
                mdrCondicionSeleccionada.Operador1KeyCampo = Panel.zKeyCampoAsociado
                mdrCondicionSeleccionada.Operador1StrFormato = Panel.zFormatoTextoAsociado
                OperacionCondicionesBindingSource.EndEdit()
            Case EnumBotonCampoAsociadoPulsado.Operador2
                mdrCondicionSeleccionada.Operador2Texto = Panel.zNombreCampoAsociado
                mdrCondicionSeleccionada.Operador2KeyTabla = Panel.zKeyTablaAsociada
                mdrCondicionSeleccionada.Operador2KeyCampo = Panel.zKeyCampoAsociado
                Operador2TextoTellaNoEditorTexto.Enabled = False
                OperacionCondicionesBindingSource.EndEdit()
            Case EnumBotonCampoAsociadoPulsado.ResultadoCondicion
                mdrResultadoSeleccionado.TextoValor = Panel.zNombreCampoAsociado
                mdrResultadoSeleccionado.KeyTabla = Panel.zKeyTablaAsociada
                mdrResultadoSeleccionado.KeyCampo = Panel.zKeyCampoAsociado
                mdrResultadoSeleccionado.StrFormato = Panel.zFormatoTextoAsociado
                ResultadoTextoTellaNoEditorTexto.Enabled = False
                OperacionBindingSource.EndEdit()
        End Select
    End Sub

    ''' <summary>
    ''' Reverse of InsertarCampo for the button's Tag: empties the same columns, commits, and
    ''' re-enables the Operator 2 or result free-text editor.
    ''' </summary>
    Private Sub ButtonBorrarCampoAsociado_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonBorrarCampoAsociadoOperador2.Click, ButtonBorrarCampoAsociadoOperador1.Click, ButtonBorrarCampoAsociado.Click
        Select Case CType(CInt(CType(sender, Control).Tag), EnumBotonCampoAsociadoPulsado)
            Case EnumBotonCampoAsociadoPulsado.Operador1
                mdrCondicionSeleccionada.Operador1Texto = ""
                mdrCondicionSeleccionada.Operador1KeyTabla = ""
                mdrCondicionSeleccionada.Operador1KeyCampo = ""
                mdrCondicionSeleccionada.Operador1StrFormato = ""
                OperacionCondicionesBindingSource.EndEdit()
            Case EnumBotonCampoAsociadoPulsado.Operador2
                mdrCondicionSeleccionada.Operador2Texto = ""
                mdrCondicionSeleccionada.Operador2KeyTabla = ""
                mdrCondicionSeleccionada.Operador2KeyCampo = ""
                Operador2TextoTellaNoEditorTexto.Enabled = True
                OperacionCondicionesBindingSource.EndEdit()
            Case EnumBotonCampoAsociadoPulsado.ResultadoCondicion
                mdrResultadoSeleccionado.TextoValor = ""
                mdrResultadoSeleccionado.KeyTabla = ""
                mdrResultadoSeleccionado.KeyCampo = ""
                mdrResultadoSeleccionado.StrFormato = ""
                OperacionBindingSource.EndEdit()
                ResultadoTextoTellaNoEditorTexto.Enabled = True
        End Select
    End Sub
#End Region

#Region "CondicionNuevo-Borrar-Guardar"
    ''' <summary>
    ''' Adds an empty condition with type 0 under the selected result, moves the binding source onto
    ''' it and locks the result panel and grid until Save or Cancel.
    ''' </summary>
    Private Sub TellaNoBotonCondicionNueva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonCondicionNueva.Click
        mdrCondicionSeleccionada = DsDisenyoCondiciones.Condiciones.AddCondicionesRow(mdrResultadoSeleccionado, 0S, "", "", "", "", "", "", "")
        Dim index As Integer = OperacionCondicionesBindingSource.Find("Linea", mdrCondicionSeleccionada.Linea)
        If index >= 0 Then
            OperacionCondicionesBindingSource.EndEdit()
            OperacionCondicionesBindingSource.Position = index
        End If
        GroupBoxCondicion.Visible = True
        TellaNoBotonCondicionNueva.Enabled = False
        TellaNoBotonCondicionBorrar.Enabled = True
        TellaNoBotonCondicionGuardar.Enabled = True
        GroupBoxResultado.Enabled = False
        TellaNoBotonResultadoNuevo.Enabled = False
        TellaNoBotonResultadoBorrar.Enabled = False
        TellaNoBotonResultadoGuardar.Enabled = False
        OperacionTellaNoGrid.Enabled = False
        ' The delete button now reads as cancel, which lets TellaNoBotonCondicionBorrar_Click remove
        ' the row without asking.
        TellaNoBotonCondicionBorrar.Text = sCancelar
        Operador2TextoTellaNoEditorTexto.Enabled = True
    End Sub
    ''' <summary>
    ''' The question is asked only when the caption is sBorrar; as Cancel the row goes at once.
    ''' AcceptChanges after Delete takes the row out of the table, then the result panel and grid
    ''' are unlocked and the caption is restored.
    ''' </summary>
    Private Sub TellaNoBotonCondicionBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonCondicionBorrar.Click
        If mdrCondicionSeleccionada IsNot Nothing Then
            If TellaNoBotonCondicionBorrar.Text <> sBorrar OrElse (zInterCU.MessageBoxQuestion(Traduc(11027), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes) Then
                mdrCondicionSeleccionada.Delete()
                mdrCondicionSeleccionada = Nothing
                DsDisenyoCondiciones.Condiciones.AcceptChanges()
                GroupBoxCondicion.Visible = False
                TellaNoBotonCondicionBorrar.Enabled = False
                TellaNoBotonCondicionNueva.Enabled = True
                TellaNoBotonCondicionGuardar.Enabled = False

                GroupBoxResultado.Enabled = True
                TellaNoBotonResultadoNuevo.Enabled = True
                TellaNoBotonResultadoBorrar.Enabled = True
                TellaNoBotonResultadoGuardar.Enabled = True
                OperacionTellaNoGrid.Enabled = True
                OperacionTellaNoGrid.Selected.Rows.Clear()
                TellaNoBotonCondicionBorrar.Text = zClsString.PrimeraEnMayusculas(Traduc(876))
            End If
        End If
    End Sub

    ''' <summary>
    ''' A condition needs a field on Operator 1; without one a message is shown and nothing changes.
    ''' Otherwise the edit is committed and accepted and the panels return to result mode.
    ''' </summary>
    Private Sub TellaNoBotonCondicionGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonCondicionGuardar.Click
        If String.IsNullOrEmpty(mdrCondicionSeleccionada.Operador1KeyCampo) Then
            zInterCU.MessageBoxOk(Traduc(11054), zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        OperacionCondicionesBindingSource.EndEdit()
        DsDisenyoCondiciones.Condiciones.AcceptChanges()
        GroupBoxCondicion.Visible = False
        TellaNoBotonCondicionBorrar.Enabled = False
        TellaNoBotonCondicionNueva.Enabled = True
        TellaNoBotonCondicionGuardar.Enabled = False

        GroupBoxResultado.Enabled = True
        TellaNoBotonResultadoNuevo.Enabled = True
        TellaNoBotonResultadoBorrar.Enabled = True
        TellaNoBotonResultadoGuardar.Enabled = True
        OperacionTellaNoGrid.Enabled = True
        OperacionTellaNoGrid.Selected.Rows.Clear()
        TellaNoBotonCondicionBorrar.Text = Traduc(876)
    End Sub
#End Region

#Region "ResultadoNuevo-Borrar-Guardar"
    ''' <summary>
    ''' Commits any pending result edit and clears the selection, then adds a result under the
    ''' current Codigo whose style and colours start from the element's font and colours, the
    ''' colours stored as OLE colour integers.
    ''' </summary>
    Private Sub TellaNoBotonResultadoNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonResultadoNuevo.Click
        OperacionBindingSource.EndEdit()
        OperacionTellaNoGrid.Selected.Rows.Clear()
        mdrResultadoSeleccionado = DsDisenyoCondiciones.Operacion.AddOperacionRow(mCodigoCondicion, "", "", "", "", 0, CInt(mElementoOrigen.zFuente.Style), ColorTranslator.ToOle(mElementoOrigen.zColorFondo), ColorTranslator.ToOle(mElementoOrigen.zColorFuente))
        ' Matches the alignment option to the element; its ValueChanged handler updates the
        ' preview.
        Select Case mElementoOrigen.zAlineacionTexto
            Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                ResultadoAlineacionTellaNoEditorOption.Value = 2
            Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                ResultadoAlineacionTellaNoEditorOption.Value = 1
            Case Else
                ResultadoAlineacionTellaNoEditorOption.Value = 0
        End Select

        ' Checks the boxes from the element's font; each change runs the ItemCheck handler, which
        ' writes Estilo to the new row.
        ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(0, mElementoOrigen.zFuente.Bold)
        ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(1, mElementoOrigen.zFuente.Italic)
        ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(2, mElementoOrigen.zFuente.Underline)
        ResultadoEstiloEstiloFuenteCheckedListBox.SetItemChecked(3, mElementoOrigen.zFuente.Strikeout)

        ' Moves the binding source onto the new row so the result panel edits it.
        Dim index As Integer = OperacionBindingSource.Find("Linea", mdrResultadoSeleccionado.Linea)
        If index >= 0 Then
            OperacionBindingSource.EndEdit()
            OperacionBindingSource.Position = index
        End If
        GroupBoxResultado.Enabled = True
        TellaNoBotonResultadoNuevo.Enabled = False
        TellaNoBotonResultadoBorrar.Enabled = True
        TellaNoBotonResultadoGuardar.Enabled = True
        GroupBoxCondicion.Visible = False
        TellaNoBotonCondicionNueva.Enabled = False
        TellaNoBotonCondicionBorrar.Enabled = False
        TellaNoBotonCondicionGuardar.Enabled = False
        ResultadoTextoTellaNoEditorTexto.Enabled = True

        OperacionTellaNoGrid.Rows.ExpandAll(True)
        ' The grid stays disabled until Save or Delete, which also keeps the form from closing.
        OperacionTellaNoGrid.Enabled = False
    End Sub
    ''' <summary>
    ''' After confirmation, pending condition changes are accepted first, then every condition whose
    ''' LineaOperacion is this result's Linea is deleted before the result, so no condition is left
    ''' for a missing result. The later AcceptChanges calls remove the deleted rows, and both
    ''' remembered rows are cleared.
    ''' </summary>
    Private Sub TellaNoBotonResultadoBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonResultadoBorrar.Click
        If zInterCU.MessageBoxQuestion(Traduc(11027), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes Then
            DsDisenyoCondiciones.Condiciones.AcceptChanges()
            Dim rows() As DataRow = DsDisenyoCondiciones.Condiciones.Select(String.Format("LineaOperacion = {0}", mdrResultadoSeleccionado.Linea))
            For Each row As DataRow In rows
                row.Delete()
            Next

            mdrResultadoSeleccionado.Delete()
            mdrResultadoSeleccionado = Nothing
            mdrCondicionSeleccionada = Nothing
            DsDisenyoCondiciones.Condiciones.AcceptChanges()
            DsDisenyoCondiciones.Operacion.AcceptChanges()
            OperacionBindingSource.EndEdit()
            GroupBoxResultado.Enabled = False
            TellaNoBotonResultadoNuevo.Enabled = True
            TellaNoBotonResultadoBorrar.Enabled = False
            TellaNoBotonResultadoGuardar.Enabled = False
            GroupBoxCondicion.Visible = False
            TellaNoBotonCondicionBorrar.Enabled = False
            TellaNoBotonCondicionNueva.Enabled = False
            TellaNoBotonCondicionGuardar.Enabled = False
            ' Back to the white preview background Seleccionar starts with.
            ResultadoColorFondoTellaNoEditorColor.Color = Color.White
            OperacionTellaNoGrid.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits and accepts the result edit, returns the panels to the nothing-selected state and
    ''' re-enables the grid; a result saved without conditions is caught on close.
    ''' </summary>
    Private Sub TellaNoBotonResultadoGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonResultadoGuardar.Click
        OperacionBindingSource.EndEdit()
        DsDisenyoCondiciones.Operacion.AcceptChanges()
        GroupBoxResultado.Enabled = False
        TellaNoBotonResultadoNuevo.Enabled = True
        TellaNoBotonResultadoBorrar.Enabled = False
        TellaNoBotonResultadoGuardar.Enabled = False
        GroupBoxCondicion.Visible = False
        TellaNoBotonCondicionBorrar.Enabled = False
        TellaNoBotonCondicionNueva.Enabled = False
        TellaNoBotonCondicionGuardar.Enabled = False
        OperacionTellaNoGrid.Selected.Rows.Clear()

        OperacionTellaNoGrid.Rows.ExpandAll(True)
        OperacionTellaNoGrid.Enabled = True
    End Sub
#End Region

#Region "Salir"
    Private Sub TellaNoBotonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonSalir.Click
        Close()
    End Sub

    Private Sub FormCondiciones_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is set first so every early exit keeps the form open; only passing all checks
        ' allows closing.
        e.Cancel = True
        ' A disabled grid means a new result or condition is still open.
        If Not OperacionTellaNoGrid.Enabled Then
            zInterCU.MessageBoxOk(Traduc(11062), zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        Dim Operacion() As DsDisenyoCondiciones.OperacionRow = CType(DsDisenyoCondiciones.Operacion.Select(String.Format("Codigo = {0}", mCodigoCondicion)), DsDisenyoCondiciones.OperacionRow())
        ' Relations(0) is used as the link from a result to its conditions; every result of this
        ' Codigo needs at least one child.
        Dim rel As DataRelation = DsDisenyoCondiciones.Relations(0)

        For Each row As DsDisenyoCondiciones.OperacionRow In Operacion
            If row.GetChildRows(rel).Length < 1 Then
                zInterCU.MessageBoxOk(Traduc(11064), zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        Next

        ' -1 marks the element as having no conditions, so a later Seleccionar allocates a fresh
        ' code.
        If Operacion.Length < 1 Then
            mElementoOrigen.zCodCondiciones = -1
        Else
            mElementoOrigen.zCodCondiciones = mCodigoCondicion
        End If
        e.Cancel = False
    End Sub
#End Region

#Region "Ayuda"

    Private Sub TellaNoBotonAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellaNoBotonAyuda.Click
        zClsAyuda.Mostrar(961)
    End Sub


    ''' <summary>
    ''' Commits the condition edit as soon as the combo gets a value, but only while a condition is
    ''' being edited.
    ''' </summary>
    Private Sub TellaNoEditorCombo2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TellaNoEditorCombo2.ValueChanged
        If TellaNoEditorCombo2.Value IsNot Nothing Then
            If mdrCondicionSeleccionada IsNot Nothing Then
                OperacionCondicionesBindingSource.EndEdit()
            End If
        End If
    End Sub

#End Region

#Region "Traduccion"

    ''' <summary>
    ''' Fills the captions with translated texts and caches the Delete and Cancel captions the
    ''' condition delete button switches between.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        sBorrar = zClsString.PrimeraEnMayusculas(Traduc(876))
        sCancelar = zClsString.PrimeraEnMayusculas(Traduc(577))

        With ResultadoAlineacionTellaNoEditorOption
            .Items.Item(0).DisplayText = Traduc(10925)
            .Items.Item(1).DisplayText = Traduc(10976)
            .Items.Item(2).DisplayText = Traduc(10922)
        End With
        EntoncesAlineacionTextoLabel.Text = Traduc(10975)
        EntoncesFormatoTextoLabel.Text = String.Format("{0}:", Traduc(19638))

        TellaNoBotonAyuda.Text = Traduc(583)

        TellaNoBotonCondicionBorrar.Text = sBorrar
        TellaNoBotonResultadoBorrar.Text = sBorrar
        EntoncesColorFondoLabel.Text = Traduc(10977)
        EntoncesColorLetraLabel.Text = Traduc(10978)
        CondicionLabel1.Text = Traduc(10979)
        GroupBox3.Text = Traduc(10979)
        Text = Traduc(10980)
        TellaNoBotonCondicionGuardar.Text = Traduc(2484)
        TellaNoBotonResultadoGuardar.Text = Traduc(2484)
        TellaNoBotonCondicionNueva.Text = Traduc(10981)
        TellaNoBotonResultadoNuevo.Text = Traduc(10981)
        Operador1TextoLabel.Text = Traduc(10982)
        Operador2TextoLabel.Text = Traduc(10983)
        GroupBox4.Text = Traduc(10984)
        TellaNoBotonSalir.Text = Traduc(608)
        EntoncesTextoLabel.Text = Traduc(10985)

        ' The four style items are rebuilt in the index order the style handlers use: 0 bold, 1
        ' italic, 2 underline, 3 strikeout.
        ResultadoEstiloEstiloFuenteCheckedListBox.Items.Clear()
        ResultadoEstiloEstiloFuenteCheckedListBox.Items.AddRange(New Object() {Traduc(13158), Traduc(13159), Traduc(13160), Traduc(13161)})

    End Sub

    ''' <summary>
    ''' Band 0 holds results and band 1 conditions; the column keys must match the dataset columns
    ''' bound to the grid.
    ''' </summary>
    Private Sub TraducirFlex()
        With OperacionTellaNoGrid.DisplayLayout
            .Bands(0).Columns("TextoValor").Header.Caption = Traduc(10986)

            With .Bands(1)
                .Columns("TipoCondicion").Header.Caption = Traduc(10979)
                .Columns("Operador1Texto").Header.Caption = Traduc(10982)
                .Columns("Operador2Texto").Header.Caption = Traduc(10983)
            End With
        End With
    End Sub

#End Region
End Class
