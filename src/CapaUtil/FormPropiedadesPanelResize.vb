Imports CapaRecursos
Imports Traducs

Public Class FormPropiedadesPanelResize
    Inherits FormBaseVisual


    Private m_PanelR As PanelResize = Nothing
    Private m_Limites As Rectangle = Nothing
    Private m_FrmCondiciones As FormCondiciones = Nothing

    Public Sub New()

        MyBase.New()

        'Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Traducir el formulario
        TraducirFormulario()

    End Sub

    ''' <summary>
    ''' Panel en edición
    ''' </summary>
    ''' <value>Valor a pasar</value>
    ''' <returns>Valor a devolver</returns>
    Public Property PaneldeEdicion() As PanelResize
        Get
            Return m_PanelR
        End Get
        Set(ByVal Value As PanelResize)
            m_PanelR = Value
            ' Bounds are captured only when the panel has a parent; otherwise m_Limites keeps its
            ' earlier value and that is what the border and text editors receive as their limit. A
            ' Nothing value throws here.
            If Not m_PanelR.Parent Is Nothing Then m_Limites = m_PanelR.Parent.Bounds
            ' m_PanelR is assigned first, so if setting the colour raises ColorChanged, the
            ' handler writes it back to this panel and not the previous one.
            ColorFondoTellaNoEditorColor.Color = m_PanelR.zColorFondo
        End Set
    End Property


    Public Property FrmCondiciones() As FormCondiciones
        Get
            Return m_FrmCondiciones
        End Get
        Set(value As FormCondiciones)
            m_FrmCondiciones = value
        End Set
    End Property

    ''' <summary>
    ''' Boton para buscar la imagen
    ''' </summary>
    ''' <param name="sender">Objeto que provoca el evento</param>
    ''' <param name="e">Argumentos asociados al evento de click</param>
    Private Sub ButtonImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImagen.Click

        If m_PanelR Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11288), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.InitialDirectory = zClsAplicacion.Rutas.Imagenes
        OpenFileDialog1.Filter = String.Format("{0} JPEG (*.jpg,*.jpeg)|*.jpg;*.jpeg|{1} (*.bmp)|*.bmp|{2} (*.Ico)|*.ico|{3}(*.jpg,*.jpeg,*.bmp,*.Ico)|*.ico;*.bmp;*.jpeg;*.jpg", Traduc(2014), Traduc(11292), Traduc(11293), Traduc(11294))
        ' FilterIndex is 1-based, so 4 selects the combined filter listing all four image types.
        OpenFileDialog1.FilterIndex = 4
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.Multiselect = False
        ' Clears the designer default "OpenFileDialog1" so no file name is preselected.
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the path is stored; cancelling leaves the current image unchanged.
            m_PanelR.zNombreFicheroImagen = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Boton para seleccionar el borde de la sección
    ''' </summary>
    ''' <param name="sender">Objeto que provoca el evento</param>
    ''' <param name="e">Argumentos asociados al evento de click</param>
    Private Sub ButtonBorde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorde.Click

        If m_PanelR Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11288), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Return
        End If

        ' The editor changes the panel it is given directly; Using disposes it once the modal
        ' dialog closes.
        Using Frm As New FormBorde
            Frm.Limite = m_Limites
            Frm.panelR = m_PanelR
            Frm.ShowDialog()
        End Using

        ' Repaints so the edited border shows at once.
        m_PanelR.Refresh()

    End Sub

    ''' <summary>
    ''' Boton para seleccionar el texto
    ''' </summary>
    ''' <param name="sender">Objeto que provoca el evento</param>
    ''' <param name="e">Argumentos asociados al evento de click</param>
    Private Sub ButtonTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTexto.Click

        Using FrmProp As New FormTexto
            FrmProp.limite = m_Limites
            FrmProp.PaneldeEdicion = m_PanelR
            FrmProp.ShowDialog()
        End Using

        m_PanelR.Refresh()

    End Sub

    ''' <summary>
    ''' Boton para seleccionar las condiciones del texto
    ''' </summary>
    ''' <param name="sender">Objeto que provoca el evento</param>
    ''' <param name="e">Argumentos asociados al evento de click</param>
    Private Sub ButtonCondiciones_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCondiciones.Click
        m_FrmCondiciones.Seleccionar(m_PanelR)
    End Sub

    ''' <summary>
    ''' Mostrar los botones que corresponden al tipo de elemento
    ''' </summary>
    ''' <param name="sender">Objeto que provoca el evento</param>
    ''' <param name="e">Argumentos asociados al evento</param>
    Private Sub FormPropiedadesPanelResize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load reads m_PanelR without a check, so PaneldeEdicion must be set before the form is
        ' shown. Type 0 keeps only the image button; other types hide it and keep background and
        ' border.
        If m_PanelR.zTipoDeControl <> zModImpresionDeclaracions.TipoElemento.IMAGEN Then

            ButtonImagen.Visible = False
        Else

            Panel1.Visible = False
            ButtonBorde.Visible = False
        End If

        If m_PanelR.zTipoDeControl <> zModImpresionDeclaracions.TipoElemento.TEXTO Then
            ButtonTexto.Visible = False
            ButtonCondiciones.Visible = False
        Else
            ' The conditions button is shown only when FrmCondiciones was supplied;
            ' ButtonCondiciones_Click calls it without a check.
            ButtonCondiciones.Visible = Not m_FrmCondiciones Is Nothing
        End If

    End Sub

    ''' <summary>
    ''' Controlar teclas
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Evitar que dé error al salir
        If e.Alt And e.KeyCode = Keys.F4 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Traduce los textos de los controles
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()

        ButtonBorde.Text = Traduc(11281)
        ButtonCondiciones.Text = Traduc(10980)
        Label1.Text = Traduc(11282)
        ButtonImagen.Text = Traduc(2014)
        Me.Text = zClsString.PrimeraEnMayusculas(Traduc(2490))
        ButtonSalir.Text = Traduc(608)
        ButtonTexto.Text = Traduc(7385)

    End Sub

    ''' <summary>
    ''' Detecta cambios en el color del fondo
    ''' </summary>
    Private Sub ColorFondoTellaNoEditorColor_ColorChanged(sender As Object, e As EventArgs) Handles ColorFondoTellaNoEditorColor.ColorChanged

        ' The colour can change before a panel has been assigned.
        If Not m_PanelR Is Nothing Then

            m_PanelR.zColorFondo = ColorFondoTellaNoEditorColor.Color

        End If

    End Sub

End Class
