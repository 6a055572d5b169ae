' Edits the settings of a barcode control (CodBarras) with a live preview, then writes them back
' into a design element passed to Seleccionar. The constructor translates the texts, builds the
' status-message map and loads the list of barcode types. Inicializar must be called before
' Seleccionar: it decides whether composite codes are offered and attaches the associated-field
' picker. Seleccionar copies the element's settings into CodBarras and the widgets, shows the form
' modally, and on OK copies the control's properties back, together with either a composite code
' or an associated field. Each editing handler changes one control property and then calls
' MostrarBarcode, which draws nothing until OnShown sets the refresh flag.
Imports AbcnetDualLib
Imports Traducs.Traducs
Imports CapaRecursos
Imports System.Windows.Forms

Public Class FormCodigoDeBarras


    ''' <summary>
    ''' Stays False until OnShown, so the ValueChanged and CheckedChanged events raised while
    ''' Seleccionar and OnLoad fill the widgets do not render the preview before the form is on
    ''' screen.
    ''' </summary>
    Private mRefrescarVisualizacionCodigoBarras As Boolean = False
    ''' <summary>
    ''' Maps the ErrorCode reported by CodBarras to a translated status text. Only codes 0 to 3 and
    ''' 9 have entries, so any other code raises KeyNotFoundException in MostrarBarcode, where it is
    ''' caught.
    ''' </summary>
    Private ReadOnly dicEstadoCodigoBarras As Dictionary(Of Int32, String)


    Sub New()
        'Es llamado por el Diseñador.

        InitializeComponent()
        ' Must follow InitializeComponent, because it writes to the controls the designer creates.
        TraducirFormulario()
        dicEstadoCodigoBarras = New Dictionary(Of Int32, String) From {
                {0, Traduc(10939)},
                {1, Traduc(10940)},
                {2, Traduc(10942)},
                {3, Traduc(10943)},
                {9, Traduc(10944)}
                    }

        'esto es el número de serie de este programa en este equipo
        CodBarras.SerialNo = "YOUR-SERIAL-NUMBER"
        ' Suspending binding while the dataset is filled stops the type combo from reacting to
        ' each loaded row; ResumeBinding refreshes it once at the end.
        CodigoDeBarrasBindingSource.SuspendBinding()
        ClsShCodBarras.ObtenerDsCodigosBarras(Me.DsTipoCodigoBarras)
        CodigoDeBarrasBindingSource.ResumeBinding()

    End Sub

    Private mMostrarCamposAsociados As Boolean

    ''' <summary>
    ''' Read only when the form becomes visible (OnVisibleChanged), so a change takes effect the
    ''' next time the dialog is shown.
    ''' </summary>
    Public Property MostrarCamposAsociados As Boolean
        Get
            Return mMostrarCamposAsociados
        End Get
        Set(value As Boolean)
            mMostrarCamposAsociados = value
        End Set
    End Property

    ''' <summary>
    ''' Must run before Seleccionar. Without the picker supplied here, ButtonCampoAsociado_Click
    ''' exits at once.
    ''' </summary>
    Public Sub Inicializar(FrmCampoAsociado As FormCampoAsociado, MascaraDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo)
        ' Composite barcodes are allowed for mask values up to 7 and from 10 to 15. For example,
        ' 12 enables them, while 8, 9 or 16 disables them.
        mCodBarrasCompuestoHabilitado = MascaraDisenyo <= 7 Or (MascaraDisenyo >= 10 AndAlso MascaraDisenyo <= 15)
        mFrmCampoAsociado = FrmCampoAsociado
        mFrmCampoAsociado.Owner = Me

    End Sub

    ''' <summary>
    ''' WithEvents lets FrmCampoAsociado_InsertarCampo receive InsertarCampo from whichever form
    ''' Inicializar assigns.
    ''' </summary>
    Private WithEvents mFrmCampoAsociado As FormCampoAsociado

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Visible Then
            ButtonCampoAsociado.Visible = mMostrarCamposAsociados
        End If
    End Sub

    ''' <summary>
    ''' Renders the test text on a millimetre-based Graphics from the panel and shows the mapped
    ''' status. Accept is enabled only when ErrorCode is 0. errorEstado starts True, so any
    ''' exception or unmapped code leaves the error image shown and Accept disabled.
    ''' </summary>
    Private Sub MostrarBarcode()

        If Not mRefrescarVisualizacionCodigoBarras Then Exit Sub

        CodBarras.Caption = TextBoxTextoPrueba.Text
        LabelEstado.Text = ""
        Dim g As Graphics = PanelVistaPrevia.CreateGraphics
        g.PageUnit = GraphicsUnit.Millimeter

        Dim errorEstado As Boolean = True
        Try
            PanelVistaPrevia.Image = CodBarras.Barcode(g)
            ' The lookup runs before errorEstado is set, so an unmapped code jumps to the catch
            ' with errorEstado still True. For example, ErrorCode 5 shows the empty status
            ' followed by " ERROR 5".
            LabelEstado.Text = dicEstadoCodigoBarras(CodBarras.ErrorCode)
            errorEstado = CodBarras.ErrorCode > 0
        Catch ex As KeyNotFoundException
            LabelEstado.Text += " ERROR " & CodBarras.ErrorCode
        Catch ex As Exception
            LabelEstado.Text = ex.Message
        End Try

        If errorEstado Then
            PanelVistaPrevia.Image = PanelVistaPrevia.ErrorImage
        End If
        ButtonAceptar.Enabled = Not errorEstado

        ' The Graphics created above is released here; Refresh then repaints the panel with the
        ' new image.
        g.Dispose()
        PanelVistaPrevia.Refresh()

    End Sub

    ''' <summary>
    ''' Configures the font dialog and copies CodBarras's current properties into the widgets. By
    ''' this point Seleccionar has already loaded CodBarras from the element, so these values agree
    ''' with the ones Seleccionar set.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As System.EventArgs)
        MyBase.OnLoad(e)

        FontDialog1.AllowScriptChange = True
        FontDialog1.AllowSimulations = True
        FontDialog1.AllowVectorFonts = True
        FontDialog1.AllowVerticalFonts = True
        FontDialog1.ScriptsOnly = False
        FontDialog1.ShowColor = False
        FontDialog1.ShowApply = False
        FontDialog1.ShowEffects = True
        FontDialog1.ShowHelp = False

        ' Find returns the position of the current CodeTypeValue in the Tipo column, or -1, which
        ' leaves nothing selected.
        UltraComboEditorTipoCodigoBarras.SelectedIndex = CodigoDeBarrasBindingSource.Find("Tipo", CodBarras.CodeTypeValue)
        ColorFuentePicker.Color = CodBarras.ForeColor
        ColorFondoPicker.Color = CodBarras.BackColor
        TextBoxTextoPrueba.Text = CodBarras.Caption
        FontDialog1.Font = CodBarras.Font
        UltraOptionSetOrientacion.Value = CodBarras.Orientation
        CheckBoxDigitoControlAuto.Checked = CodBarras.AutoCheckdigit
        CheckBoxMostrarDigitoControl.Checked = CodBarras.ShowCheckdigit
        UltraOptionSetAlineacionTexto.Value = CShort(CodBarras.TextAlign)
        LabelNombreCampoAsociado.ForeColor = Color.Red

    End Sub

    ''' <summary>
    ''' Nothing gives 0 for a Decimal, so 0 means no composite code is chosen; the later checks
    ''' compare against greater than 0.
    ''' </summary>
    Private mCodBarrasCompuestoSeleccionado As Decimal = Nothing
    Private mCodBarrasCompuestoHabilitado As Boolean = False

    ''' <summary>
    ''' Copies the element's barcode settings into CodBarras, shows the dialog and, only on OK,
    ''' writes the results back to the element. It returns the dialog result, and the element is
    ''' left unchanged on any other result.
    ''' </summary>
    Public Function Seleccionar(panelCodigoBarras As zIImpresionElementos) As DialogResult
        ButtonCodigoCompuesto.Visible = mCodBarrasCompuestoHabilitado
        If mCodBarrasCompuestoHabilitado Then
            Dim ta As New zTableAdapter
            ' Fills CodDesc with composite-code headers, used both for the label lookup below and
            ' by the search in ButtonCodigoCompuesto_Click.
            ta.Fill(DsDisenyoCondiciones.CodDesc, "Codigo, Descripcion", "CodigoBarrasCompuesto_Cabecera", "", "", False, True, "")
        End If

        ' Starting in 1D mode resets StartMode, Ymultiplier and the check boxes. If the stored
        ' type is 2D, the type selection below then switches to 2D from a known state.
        Es1D = True
        MostrarModo1D()
        ' Text display is kept only while text is enabled for the element; for example,
        ' TextoMostrar True with TextoHabilitado False stores False.
        panelCodigoBarras.zCodBarras.TextoMostrar = panelCodigoBarras.zCodBarras.TextoMostrar And panelCodigoBarras.zCodBarras.TextoHabilitado
        panelCodigoBarras.zCodBarras.ActualizarControlDesdePropiedades(CodBarras, panelCodigoBarras)
        TextBoxTextoPrueba.Text = CodBarras.Caption
        ' Setting -1 and then the found index makes ValueChanged fire even when the same index was
        ' already selected. That rebuilds the 1D/2D layout and the mode list for this element.
        ModoUltraComboEditor.SelectedIndex = -1
        UltraComboEditorTipoCodigoBarras.SelectedIndex = -1
        UltraComboEditorTipoCodigoBarras.SelectedIndex = CodigoDeBarrasBindingSource.Find("Tipo", CodBarras.CodeTypeValue)

        ColorFuentePicker.Color = CodBarras.ForeColor
        ColorFondoPicker.Color = CodBarras.BackColor
        FontDialog1.Font = CodBarras.Font
        UltraOptionSetOrientacion.Value = CodBarras.Orientation
        CheckBoxDigitoControlAuto.Checked = CodBarras.AutoCheckdigit
        CheckBoxMostrarDigitoControl.Checked = CodBarras.ShowCheckdigit
        CheckBoxMostrarTexto.Checked = CodBarras.ShowText And panelCodigoBarras.zCodBarras.TextoHabilitado
        CheckBoxMostrarTexto.Enabled = panelCodigoBarras.zCodBarras.TextoHabilitado
        UltraOptionSetAlineacionTexto.Value = CShort(CodBarras.TextAlign)
        LabelNombreCampoAsociado.ForeColor = Color.Red
        mCodBarrasCompuestoSeleccionado = Nothing

        ' The label shows, in order of precedence: an associated field (its name, or its key when
        ' the name is blank), then a composite code looked up in CodDesc, otherwise the default
        ' text.
        If Not String.IsNullOrEmpty(panelCodigoBarras.zKeyCampoAsociado) Then
            If String.IsNullOrEmpty(panelCodigoBarras.zNombreCampoAsociado.Trim) Then
                LabelNombreCampoAsociado.Text = panelCodigoBarras.zKeyCampoAsociado
            Else
                LabelNombreCampoAsociado.Text = panelCodigoBarras.zNombreCampoAsociado

            End If
        Else

            If panelCodigoBarras.zCodBarras.CodCompuesto > 0 Then
                ' If the stored code is missing from CodDesc, mCodBarrasCompuestoSeleccionado
                ' stays 0 and the label shows the not-found text in parentheses.
                Dim dssRow As DsDisenyoCondiciones.CodDescRow = DsDisenyoCondiciones.CodDesc.FindByCodigo(Convert.ToInt32(panelCodigoBarras.zCodBarras.CodCompuesto))
                If dssRow Is Nothing Then
                    LabelNombreCampoAsociado.Text = "(" & Traduc(13246) & ")"
                Else
                    mCodBarrasCompuestoSeleccionado = dssRow.Codigo
                    LabelNombreCampoAsociado.Text = String.Format("{0} - {1}", dssRow.Codigo, dssRow.Descripcion)
                End If
            Else
                LabelNombreCampoAsociado.Text = Traduc(10917)
            End If
        End If
        ' Working copy of the associated field taken from the element. The clear button and the
        ' pickers replace it, and on OK it is copied back.
        ElementoCampoAsociado = New ElementoDisenyo(panelCodigoBarras)
        CodSeccion = panelCodigoBarras.zCodSeccion
        ' Any result other than OK, such as Cancel or closing the window, returns before any
        ' property is written.
        If Me.ShowDialog <> DialogResult.OK Then
            Return DialogResult
        End If

        ' For the "#VeriFactu" field, fixed settings are imposed on CodBarras before its values
        ' are copied back: type 86, no check digit, no text, orientation 0 and 2D data type 2.
        ' These override whatever was edited.
        If ElementoCampoAsociado IsNot Nothing AndAlso ElementoCampoAsociado.zKeyCampoAsociado = "#VeriFactu" Then
            Dim PropCod As New PropiedadesCodBarras
            PropCod.Tipo = 86
            PropCod.DigitoControlCalcular = False
            PropCod.DigitoControlMostrar = False
            PropCod.TextoMostrar = False
            PropCod.Orientacion = 0
            PropCod.TipoDatos2D = 2
            PropCod.ActualizarControlDesdePropiedades(CodBarras, panelCodigoBarras)
        End If
        ' TextoHabilitado follows the enabled state of the text check box, which an associated
        ' field chosen in the picker may have changed.
        panelCodigoBarras.zCodBarras.ActualizarPropiedadesDesdeControl(CodBarras, panelCodigoBarras, mCodBarrasCompuestoSeleccionado)
        panelCodigoBarras.zCodBarras.TextoHabilitado = CheckBoxMostrarTexto.Enabled
        ' A composite code and an associated field are mutually exclusive. A positive code is
        ' stored; otherwise the chosen field is copied, or every field value is blanked when the
        ' user removed it.
        If mCodBarrasCompuestoSeleccionado > 0 Then
            panelCodigoBarras.zCodBarras.CodCompuesto = mCodBarrasCompuestoSeleccionado

        ElseIf ElementoCampoAsociado IsNot Nothing Then
            panelCodigoBarras.zNombreCampoAsociado = ElementoCampoAsociado.zNombreCampoAsociado
            panelCodigoBarras.zKeyCampoAsociado = ElementoCampoAsociado.zKeyCampoAsociado
            panelCodigoBarras.zKeyTablaAsociada = ElementoCampoAsociado.zKeyTablaAsociada
            panelCodigoBarras.zFormatoTextoAsociado = ElementoCampoAsociado.zFormatoTextoAsociado
            panelCodigoBarras.zCondicion1 = ElementoCampoAsociado.zCondicion1
            panelCodigoBarras.zCondicion2 = ElementoCampoAsociado.zCondicion2
            panelCodigoBarras.zCondicion3 = ElementoCampoAsociado.zCondicion3
            panelCodigoBarras.zResultado1 = ElementoCampoAsociado.zResultado1
            panelCodigoBarras.zResultado2 = ElementoCampoAsociado.zResultado2
            panelCodigoBarras.zResultado3 = ElementoCampoAsociado.zResultado3
        Else
            panelCodigoBarras.zNombreCampoAsociado = ""
            panelCodigoBarras.zKeyCampoAsociado = ""
            panelCodigoBarras.zKeyTablaAsociada = ""
            panelCodigoBarras.zFormatoTextoAsociado = ""
            panelCodigoBarras.zCondicion1 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            panelCodigoBarras.zCondicion2 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            panelCodigoBarras.zCondicion3 = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            panelCodigoBarras.zResultado1 = ""
            panelCodigoBarras.zResultado2 = ""
            panelCodigoBarras.zResultado3 = ""
        End If
        Return DialogResult
    End Function


    ''' <summary>
    ''' Enabling refresh only here makes the first render happen once the form is on screen and all
    ''' widgets are loaded.
    ''' </summary>
    Protected Overrides Sub OnShown(e As System.EventArgs)
        MyBase.OnShown(e)

        mRefrescarVisualizacionCodigoBarras = True
        MostrarBarcode()

    End Sub

    Private Sub TextBoxTextoPrueba_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxTextoPrueba.TextChanged

        MostrarBarcode()

    End Sub

    Private Sub ColorFuentePicker_ColorChanged(sender As Object, e As System.EventArgs) Handles ColorFuentePicker.ColorChanged
        CodBarras.ForeColor = ColorFuentePicker.Color
        MostrarBarcode()

    End Sub

    Private Sub ColorFondoPicker_ColorChanged(sender As Object, e As System.EventArgs) Handles ColorFondoPicker.ColorChanged

        CodBarras.BackColor = ColorFondoPicker.Color
        MostrarBarcode()

    End Sub

    ''' <summary>
    ''' Types above 80 switch to the 2D layout and types below 80 switch back to 1D; exactly 80
    ''' keeps the current mode. For example, choosing 86 while in 1D disables the 1D group and
    ''' clears the check-digit and text options.
    ''' </summary>
    Private Sub UltraComboEditorTipoCodigoBarras_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraComboEditorTipoCodigoBarras.ValueChanged
        ' Value is Nothing when SelectedIndex is set to -1, as Seleccionar and the field handler
        ' do to force a fresh event, so that step changes nothing.
        If UltraComboEditorTipoCodigoBarras.Value Is Nothing Then Exit Sub

        'cambiar la propiedad
        CodBarras.CodeTypeValue = UltraComboEditorTipoCodigoBarras.Value

        If Es1D And CodBarras.CodeTypeValue > 80 Then
            Es1D = False
            GroupBox1D.Enabled = False
            GroupBox2D.Enabled = True
            CheckBoxDigitoControlAuto.Checked = False
            CheckBoxMostrarDigitoControl.Checked = False
            CheckBoxMostrarTexto.Checked = False
            UltraOptionSetAlineacionTexto.Value = CShort(1)

        ElseIf Not Es1D And CodBarras.CodeTypeValue < 80 Then
            Es1D = True
            MostrarModo1D()

        End If
        ' Every type change in 2D mode resets Ymultiplier, so a value set for Aztec_Rune does not
        ' carry over to another 2D type.
        If Not Es1D Then
            If (CodBarras.CodeType = AbcnetDual.bCode.Aztec_Rune) Then
                CodBarras.Ymultiplier = 34.0 'El mínimo recomendado es 34
            Else
                CodBarras.Ymultiplier = 3.0
            End If
            Dim drow As DsTipoCodigoBarras.CodigoDeBarrasRow
            ' The type row's TipoParametros chooses which start modes apply, and the mode list is
            ' filtered to that value.
            drow = DsTipoCodigoBarras.CodigoDeBarras.FindByTipo(UltraComboEditorTipoCodigoBarras.Value)

            ModoUltraComboEditor.Enabled = drow.TipoParametros > 0
            ModoBindingSource.Filter = "TipoParametros = " & drow.TipoParametros.ToString()
            ModoUltraComboEditor.SelectedIndex = -1
            ' The 2D group is enabled only when more than one mode remains. It then selects the
            ' mode matching the current StartMode; Math.Max turns a -1 from Find into the first
            ' mode.
            GroupBox2D.Enabled = ModoUltraComboEditor.Items.Count > 1
            If GroupBox2D.Enabled Then
                ModoUltraComboEditor.SelectedIndex = Math.Max(0, ModoBindingSource.Find("Modo", CodBarras.StartMode))

            End If

        End If

        MostrarBarcode()
    End Sub

    ''' <summary>
    ''' Puts the form in 1D state and resets StartMode to 0 and Ymultiplier to 3.0, so no 2D setting
    ''' carries over. Unchecking the boxes fires their handlers, which also update CodBarras.
    ''' </summary>
    Private Sub MostrarModo1D()
        GroupBox1D.Enabled = True
        GroupBox2D.Enabled = False

        ModoUltraComboEditor.SelectedIndex = -1
        CheckBoxMostrarTexto.Checked = False
        CheckBoxDigitoControlAuto.Checked = False
        CheckBoxMostrarDigitoControl.Checked = False
        UltraOptionSetAlineacionTexto.Value = CShort(1)

        CodBarras.StartMode = 0
        CodBarras.Ymultiplier = 3.0

    End Sub

    Private Sub UltraOptionSetOrientacion_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetOrientacion.ValueChanged
        ' A negative value, meaning nothing is selected, is ignored.
        If CInt(UltraOptionSetOrientacion.Value) < 0 Then Exit Sub
        CodBarras.Orientation = UltraOptionSetOrientacion.Value

        'si la orientación es perpendicular, cambiar las dimensiones del cuadrado
        Dim EstAlReves = ((CodBarras.Orientation \ 90) Mod 2) = 1
        ' Swaps the panel's width and height when its shape disagrees with the orientation, so the
        ' rotated code fits. For example, 200×100 at 90 degrees becomes 100×200.
        If EstAlReves AndAlso PanelVistaPrevia.Width > PanelVistaPrevia.Height OrElse
            (Not EstAlReves) AndAlso PanelVistaPrevia.Width < PanelVistaPrevia.Height Then
            PanelVistaPrevia.SuspendLayout()
            PanelVistaPrevia.Size = New System.Drawing.Size(PanelVistaPrevia.Height, PanelVistaPrevia.Width)
            PanelVistaPrevia.ResumeLayout()
        End If

        MostrarBarcode()

    End Sub

    ''' <summary>
    ''' Alignment and font only matter while text is shown. The box for showing the check digit is
    ''' visible only when both text and automatic check digit are on.
    ''' </summary>
    Private Sub CheckBoxMostrarTexto_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMostrarTexto.CheckedChanged
        CodBarras.ShowText = CheckBoxMostrarTexto.Checked
        PanelAlineacionTexto.Visible = CheckBoxMostrarTexto.Checked
        ButtonFuente.Visible = CheckBoxMostrarTexto.Checked
        CheckBoxMostrarDigitoControl.Visible = CheckBoxMostrarTexto.Checked And CheckBoxDigitoControlAuto.Checked
        MostrarBarcode()

    End Sub

    Private Sub CheckBoxDigitoControlAuto_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxDigitoControlAuto.CheckedChanged
        CodBarras.AutoCheckdigit = CheckBoxDigitoControlAuto.Checked
        'visibilidad CheckBoxMostrarDigitoControl
        CheckBoxMostrarDigitoControl.Visible = CheckBoxMostrarTexto.Checked And CheckBoxDigitoControlAuto.Checked
        MostrarBarcode()

    End Sub

    Private Sub CheckBoxMostrarDigitoControl_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMostrarDigitoControl.CheckedChanged
        CodBarras.ShowCheckdigit = CheckBoxMostrarDigitoControl.Checked
        MostrarBarcode()

    End Sub

    Private Sub UltraOptionSetAlineacionTexto_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetAlineacionTexto.ValueChanged
        If UltraOptionSetAlineacionTexto.Value Is Nothing Then Exit Sub
        CodBarras.TextAlign = UltraOptionSetAlineacionTexto.Value

        MostrarBarcode()

    End Sub

    Private Sub ModoUltraComboEditor_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ModoUltraComboEditor.ValueChanged
        ' Ignores the Nothing value produced by SelectedIndex = -1, and the case where no type row
        ' is current.
        If CodigoDeBarrasBindingSource.Current Is Nothing OrElse ModoUltraComboEditor.Value Is Nothing Then Exit Sub
        CodBarras.StartMode = ModoUltraComboEditor.Value
        MostrarBarcode()

    End Sub

    ''' <summary>
    ''' Reachable only when the last MostrarBarcode render succeeded, since Accept is disabled after
    ''' an error.
    ''' </summary>
    Private Sub ButtonAceptar_Click(sender As Object, e As System.EventArgs) Handles ButtonAceptar.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancelar.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#Region "Codigo Compuesto"

#End Region


    Private Sub ButtonFuente_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFuente.Click
        FontDialog1.Font = CodBarras.Font
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            CodBarras.Font = FontDialog1.Font
            MostrarBarcode()

        End If
    End Sub


#Region "Campos Asociados"
    ''' <summary>
    ''' Clearing both the field and the composite code makes the OK path in Seleccionar blank all
    ''' associated-field data on the element.
    ''' </summary>
    Private Sub ButtonBorrarCampoAsociado_Click(sender As Object, e As EventArgs) Handles ButtonBorrarCampoAsociado.Click
        ElementoCampoAsociado = Nothing
        mCodBarrasCompuestoSeleccionado = Nothing
        LabelNombreCampoAsociado.Text = Traduc(10917)
    End Sub


    ''' <summary>
    ''' The search dialog works on a copy of CodDesc. Index 0 of the selection is the code and index
    ''' 1 its description. Choosing a code discards any associated field, keeping the two exclusive.
    ''' </summary>
    Private Sub ButtonCodigoCompuesto_Click(sender As Object, e As EventArgs) Handles ButtonCodigoCompuesto.Click
        Using frm As New zFormBuscador

            frm.EnlaceDatos(DsDisenyoCondiciones.CodDesc.Copy, 1)

            If (frm.ShowDialog = Windows.Forms.DialogResult.OK) Then

                mCodBarrasCompuestoSeleccionado = frm.CodSeleccionadoN(0)
                LabelNombreCampoAsociado.Text = frm.CodSeleccionadoN(1)

                LabelNombreCampoAsociado.Text = String.Format("{0} - {1}", frm.CodSeleccionadoN(0), frm.CodSeleccionadoN(1))

                'limpiar el campo asociado
                ElementoCampoAsociado = Nothing
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Passes the current section to the picker; the chosen field comes back through InsertarCampo.
    ''' </summary>
    Private Sub ButtonCampoAsociado_Click(sender As Object, e As EventArgs) Handles ButtonCampoAsociado.Click
        If mFrmCampoAsociado Is Nothing Then Exit Sub
        mFrmCampoAsociado.CodSeccion = CodSeccion
        mFrmCampoAsociado.ShowDialog()
    End Sub

    Private ElementoCampoAsociado As zIImpresionElementos = Nothing
    ''' <summary>
    ''' Set from the element in Seleccionar; the "#VeriFactu" field is accepted only when it equals
    ''' 1.
    ''' </summary>
    Public Property CodSeccion As Integer

    ''' <summary>
    ''' Rejects "#VeriFactu" outside section 1 with a message and keeps the previous field.
    ''' Otherwise it stores the panel as the working field, syncs the text check box and clears any
    ''' composite code.
    ''' </summary>
    Private Sub FrmCampoAsociado_InsertarCampo(Panel As zIImpresionElementos) Handles mFrmCampoAsociado.InsertarCampo

        If Panel.zKeyCampoAsociado = "#VeriFactu" AndAlso CodSeccion <> 1 Then
            zInterCU.MessageBoxOk("Campo solo admitido en la sección cabereca", zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        ElementoCampoAsociado = Panel
        ' Both branches end with the panel's TextoMostrar and TextoHabilitado values; only the
        ' order of setting Checked and Enabled differs.
        If CheckBoxMostrarTexto.Enabled Then
            CheckBoxMostrarTexto.Checked = Panel.zCodBarras.TextoMostrar
            CheckBoxMostrarTexto.Enabled = Panel.zCodBarras.TextoHabilitado
        Else
            CheckBoxMostrarTexto.Enabled = Panel.zCodBarras.TextoHabilitado
            CheckBoxMostrarTexto.Checked = Panel.zCodBarras.TextoMostrar

        End If
        mCodBarrasCompuestoSeleccionado = Nothing
        LabelNombreCampoAsociado.Text = Panel.zNombreCampoAsociado
        If Panel.zKeyCampoAsociado = "#VeriFactu" Then
            ' Switches the type to QR code, resetting to -1 first so that ValueChanged fires and
            ' the 2D layout applies. It then applies the fixed properties and redraws; Seleccionar
            ' applies the same properties again on OK.
            UltraComboEditorTipoCodigoBarras.SelectedIndex = -1
            UltraComboEditorTipoCodigoBarras.SelectedIndex = CodigoDeBarrasBindingSource.Find("Tipo", ClsShCodBarras.enumTipoCodigoBarras.QRCode)
            Dim PropCod As New PropiedadesCodBarras
            PropCod.Tipo = 86
            PropCod.DigitoControlCalcular = False
            PropCod.DigitoControlMostrar = False
            PropCod.TextoMostrar = False
            PropCod.Orientacion = 0
            PropCod.TipoDatos2D = 2
            PropCod.ActualizarControlDesdePropiedades(CodBarras, ElementoCampoAsociado)
            MostrarBarcode()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Overridable so a derived form can supply its own texts; the constructor calls it right after
    ''' InitializeComponent.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        UltraOptionSetAlineacionTexto.Items(0).DisplayText = Traduc(10925)
        UltraOptionSetAlineacionTexto.Items(1).DisplayText = Traduc(2233)
        UltraOptionSetAlineacionTexto.Items(2).DisplayText = Traduc(10922)
        LabelNombreCampoAsociado.Text = Traduc(10917)
        ButtonAceptar.Text = Traduc(575)
        Label6.Text = Traduc(10918)
        CheckBoxDigitoControlAuto.Text = Traduc(10919)
        ButtonCancelar.Text = Traduc(577)
        UltraOptionSetAlineacionTexto.Text = Traduc(2233)
        Label4.Text = Traduc(10920)
        Me.Text = Traduc(10920)
        Label2.Text = Traduc(10921)
        Label3.Text = Traduc(838)
        GroupBoxDigitoControl.Text = Traduc(10923)
        ToolStripStatusLabel2.Text = Traduc(1453)
        ButtonFuente.Text = Traduc(10924)
        CheckBoxMostrarDigitoControl.Text = Traduc(10926)
        CheckBoxMostrarTexto.Text = Traduc(10926)
        GroupBoxOrientacion.Text = Traduc(10927)
        GroupBoxPropiedadesTexto.Text = Traduc(10928)
        Label.Text = Traduc(7385)
        Label5.Text = Traduc(10929)
        GroupBoxVistaPrevia.Text = Traduc(10930)
        ButtonCodigoCompuesto.Text = Traduc(13245)

    End Sub

    ''' <summary>
    ''' Tracks whether the 1D layout is active, so the type handler switches layout only when the
    ''' type value crosses 80.
    ''' </summary>
    Private Es1D As Boolean = True
End Class
