' A modal dialog either picks a saved print design to load or builds a file name to save one, and
' returns the full .dis path through zFicheroSeleccionado with DialogResult OK. Callers set
' zMascaraNombreFichero and zAccionFormulario before showing it, because Load reads InfoMascara
' and the mode decides which group box is visible. Load lists the saved names for the mask, and
' the list selection fills the label or suffix fields. Accept then validates these and composes
' the path.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Traducs.Traducs

Public Class FormGuardarCargarDisenyoImpresion
    Inherits FormBaseVisualConPie

    Private ignorarFiltroKeypress As Boolean = False
    ''' <summary>
    ''' Filled only by the zMascaraNombreFichero setter, so it stays Nothing until that property is
    ''' assigned, although Load dereferences it.
    ''' </summary>
    Private InfoMascara As MascDisenyos
    ''' <summary>
    ''' The setter does not run for this default, so the captions come from TraducirFormulario until
    ''' the property is assigned.
    ''' </summary>
    Private mAccionFormulario As enumAccionFormulario = enumAccionFormulario.Guardar
    Private mMascaraNombreDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT
    Public Enum enumAccionFormulario As Short
        Cargar
        Guardar
    End Enum
    ''' <summary>
    ''' Assigning the mode swaps the Accept caption and the window title, and shows exactly one of
    ''' the two group boxes.
    ''' </summary>
    Public Property zAccionFormulario As enumAccionFormulario
        Get
            Return mAccionFormulario
        End Get
        Set(ByVal nuevaAccion As enumAccionFormulario)
            mAccionFormulario = nuevaAccion
            Select Case nuevaAccion
                Case enumAccionFormulario.Cargar
                    Me.ZBotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traduc(623))
                    Me.Text = Traduc(3456).ToUpper
                    GroupBoxSeleccionCargar.Visible = True
                    GroupBoxTextoGuardar.Visible = False

                Case Else
                    Me.ZBotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traduc(2484))
                    Me.Text = Traduc(2492).ToUpper
                    GroupBoxSeleccionCargar.Visible = False
                    GroupBoxTextoGuardar.Visible = True
            End Select

        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.TraducirFormulario()

    End Sub
    Public Property zMascaraNombreFichero As zModImpresionDeclaracions.enumMascaraNombreDisenyo
        Get
            Return mMascaraNombreDisenyo
        End Get
        Set(value As zModImpresionDeclaracions.enumMascaraNombreDisenyo)
            mMascaraNombreDisenyo = value
            InfoMascara = zModImpresionDeclaracions.DameInfoMask(value)
        End Set
    End Property

#Region "Info para informar al usuario del cumplimiento del control de calidad de los diseños"
    ''' <summary>
    ''' Read only in Load, so they must be assigned before the form is shown.
    ''' </summary>
    Public Property MostrarCumplimientoCF As Boolean = False
    Public Property CumplimientoCF As Boolean = False
    Public Property MsgCumplimientoCF As String = ""
    Public Property MsgCumplimientoDetalleCF As String = ""
#End Region

    ''' <summary>
    ''' Stays empty unless Accept passes every check, so callers should read it only after
    ''' DialogResult OK.
    ''' </summary>
    Private mFicheroSeleccionado As String = ""
    Public ReadOnly Property zFicheroSeleccionado As String
        Get
            Return mFicheroSeleccionado
        End Get
    End Property

    Private Sub ZBotonCancelar_Click(sender As Object, e As EventArgs) Handles ZBotonCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub ZBotonAceptar_Click(sender As Object, e As EventArgs) Handles ZBotonAceptar.Click
        If mAccionFormulario = enumAccionFormulario.Cargar Then
            ' With nothing selected, the message is shown and the dialog stays open.
            If DisenyosExistentes.SelectedIndex = -1 Then
                zInterCU.MessageBoxOk(Traduc(11205), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
            'Fichero terminado por el código .DIS
            mFicheroSeleccionado = $"{zClsAplicacion.Rutas.Disenyos}\{LabelSeleccion.Text}.dis"
        Else
            ' The suffix must be 0 to 10 uppercase letters or digits, so an empty suffix saves
            ' under the bare mask. For example, mask ABC with suffix X1 gives ABCX1.dis in the
            ' designs folder, and x1 is rejected.
            If Not System.Text.RegularExpressions.Regex.IsMatch(Me.TellaNoEditorTextoSufijo.Text, "^[0-9A-Z]{0,10}$") Then
                zInterCU.MessageBoxOk(Traduc(21849), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
            mFicheroSeleccionado = $"{zClsAplicacion.Rutas.Disenyos}\{LabelMascara.Text}{Me.TellaNoEditorTextoSufijo.Text}.dis"
            ' The FileInfo is built only so that an invalid path raises ArgumentException or
            ' NotSupportedException. The object is not used afterwards.
            Try
                Dim fi As IO.FileInfo
                fi = New IO.FileInfo(mFicheroSeleccionado)
            Catch ex As ArgumentException
                zInterCU.MessageBoxOk(Traduc(21849), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            Catch ex As NotSupportedException
                zInterCU.MessageBoxOk(Traduc(21849), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End Try

            If zClsAplicacion.RemoteFileSystem.FileExists(mFicheroSeleccionado) Then
                ' The overwrite question defaults to No, and answering No leaves the dialog open
                ' so the user can change the name.
                If zInterCU.MessageBoxQuestion(Traduc(11206), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio,
                            0, False) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub FormGuardarCargarDisenyoImpresion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DisenyosExistentes.Items.AddRange(zModImpresionDeclaracions.ListaNombresDisenyosGuardados(mMascaraNombreDisenyo).ToArray())
        ' The suffix box length comes from the mask, separately from the 10-character cap checked
        ' on Accept.
        Me.TellaNoEditorTextoSufijo.MaxLength = InfoMascara.TamanyoDelSufijoAdmitido

        If mAccionFormulario = enumAccionFormulario.Guardar Then
            LabelMascara.Text = InfoMascara.MascDis
        End If

        'Mostrar info de cumplimiento de CF
        Me.CumplimientoCFPanel.Visible = Me.MostrarCumplimientoCF
        If Me.MostrarCumplimientoCF Then
            Me.CumplimientoCFLabel.Text = Me.MsgCumplimientoCF
            If Not Me.CumplimientoCF Then
                ' The error icon replaces the designer image only when the design is
                ' non-compliant.
                Me.CumplimientoCFPictureBox.Image = My.Resources.ic_error
            End If
        End If
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        ignorarFiltroKeypress = False

        ' Alt+F4 is marked handled and returns before base processing.
        If e.Alt And (e.KeyCode = System.Windows.Forms.Keys.F4) Then
            e.Handled = True
            Exit Sub
        End If
        ' The flag is recomputed on every key down, so Enter, Backspace and Delete skip the
        ' character filter in the KeyPress that follows. For those keys, OnKeyPress returns
        ' without calling the base.
        ignorarFiltroKeypress = (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Back) Or (e.KeyCode = Keys.Delete)
        MyBase.OnKeyDown(e)
    End Sub
    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If ignorarFiltroKeypress Then
            Exit Sub
        End If
        ' Each typed character is tested on its own against letters, digits, underscore and
        ' hyphen, and anything else is marked handled so it is not inserted.
        If Not Regex.IsMatch(e.KeyChar.ToString(), "[a-zA-Z0-9_\-]") Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub

    Private Sub Lineal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisenyosExistentes.SelectedIndexChanged
        If DisenyosExistentes.SelectedIndex <> -1 Then
            If mAccionFormulario = enumAccionFormulario.Guardar Then
                ' In save mode an existing name is split at the mask length. With mask ABCD, item
                ' ABCD12 puts ABCD in the label and 12 in the suffix, and an item equal to the
                ' mask clears the suffix.
                Dim iPosBase As Integer = InfoMascara.MascDis.Length
                Dim sDisenyoSel = DisenyosExistentes.SelectedItem.ToString
                LabelMascara.Text = sDisenyoSel.Substring(0, iPosBase)
                If sDisenyoSel.Length > iPosBase Then
                    Me.TellaNoEditorTextoSufijo.Value = sDisenyoSel.Substring(iPosBase)
                Else
                    Me.TellaNoEditorTextoSufijo.Value = String.Empty
                End If
            Else
                ' In load mode this label text is what Accept turns into the path.
                LabelSeleccion.Text = DisenyosExistentes.SelectedItem
            End If
        End If
    End Sub

    Sub TraducirFormulario()

        ' The title is left in its translated case here, while the zAccionFormulario setter
        ' uppercases it.
        Me.Text = Traduc(2492)
        Me.ZBotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577))
        Me.ZBotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traduc(2484))

        GroupBoxSeleccionCargar.Text = Traduc(1354)
        Label2.Text = Traduc(11198)
        GroupBoxTextoGuardar.Text = Traduc(21848)
    End Sub

    Private Sub CumplimientoCFLabel_Click(sender As Object, e As EventArgs) Handles CumplimientoCFLabel.Click, CumplimientoCFPictureBox.Click
        'En caso de que no se cumpla con el CF mostramos el detalle del error
        If Not Me.CumplimientoCF Then
            zInterCU.MessageBoxOk(Me.MsgCumplimientoDetalleCF, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
        End If
    End Sub
End Class
