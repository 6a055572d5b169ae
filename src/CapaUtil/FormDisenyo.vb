' Hosts a print-design editor in which text, images, lines, rectangles, associated fields and
' barcodes are added as PanelResize controls to PanelEdicion. The shared factory DameNuevoForm
' validates its inputs, resolves the design file and the QR and metrological flags, and passes
' them to InicializarDisenyo. InicializarDisenyo must run before the form loads, because
' FormDisenyo_Load reads those fields to build the owned FormPosicionYTamanyo and FormControl
' windows and the conditions and barcode-properties helpers. Every Insertar method reads
' FrmControl.SeccionActual, so it only works after Load. Each new panel is added, positioned,
' selected through PanelEdicion.seleccionPanel, and then wired so that clicking it selects it
' again.
Imports Traducs
Public Class FormDisenyo
    Inherits FormBaseVisual
    Public Enum enumLineas
        Abajo
        Derecha
        Ninguna
    End Enum
    'Form formativo del formulario
    Private FrmPosicionyTamanyo As FormPosicionYTamanyo
    '' Booleano de carga de formularios
    Private m_FormularioCargado As Boolean = False 'Indica si ha acabado de cargar el formulario (Formulario Normal y FormularioDef)
    ''' <summary>
    ''' Created in Load with a reference back to this form; every insertion takes its section code
    ''' from FrmControl.SeccionActual.
    ''' </summary>
    Private WithEvents FrmControl As FormControl
    Private m_NombreCDS As String
    Private m_FiltroAplicacion As String = ""
    Private m_MascaraNombredisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV
    ''' <summary>
    ''' Created with the form and handed to every text and associated-field panel through
    ''' EstablecerFrmCondiciones, so all of them share one conditions window.
    ''' </summary>
    Private m_FrmCondiciones As New FormCondiciones
    Public Property FrmCondiciones As FormCondiciones
        Get
            Return m_FrmCondiciones
        End Get
        Set(value As FormCondiciones)
            m_FrmCondiciones = value
        End Set
    End Property

    Private m_MetrologicoAccesible As Boolean = False ' Indica que el cliente es metrologico y, por tanto, selecciona las lineas de impresion para imprimir los codigos de barras

    ''' <summary>
    ''' Built in Load and assigned to every barcode panel, so all barcode panels share one
    ''' properties window.
    ''' </summary>
    Public m_FrmPropiedadesCodBarras As FormCodigoDeBarras

    Private m_ValidarQRVF As Boolean = False
    Private m_ValidarQRTBAI As Boolean = False

    Private m_QRFiscalForzado As Boolean = False

    Private m_ProbadorDisenyo As ClsPruebaDeDisenyos.PruebaDisenyo

    ''' <summary>
    ''' Only stores its arguments; FormDisenyo_Load later forwards them to FrmControl and the
    ''' field-selection helpers, so this must be called before the form is shown.
    ''' </summary>
    Public Sub InicializarDisenyo(ByVal nombreCDS As String, Mascara As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal FiltroAplicacion As String, ByVal MetrologicoAccesible As Boolean, ByVal QRFiscalForzado As Boolean, ByVal ValidarQRVF As Boolean, ValidarQRTBAI As Boolean, ByVal p As ClsPruebaDeDisenyos.PruebaDisenyo)
        m_QRFiscalForzado = QRFiscalForzado
        m_ValidarQRVF = ValidarQRVF
        m_ValidarQRTBAI = ValidarQRTBAI

        m_NombreCDS = nombreCDS
        m_FiltroAplicacion = FiltroAplicacion
        m_MascaraNombredisenyo = Mascara

        m_MetrologicoAccesible = MetrologicoAccesible

        m_ProbadorDisenyo = p
    End Sub

    Public Sub TextoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextoToolStripMenuItem.Click
        ' PuntoDeMenu is the point where the panel's context menu was opened, so the text appears
        ' where the user right-clicked.
        InsertarTexto(PanelEdicion.PuntoDeMenu)
    End Sub
    Public Sub InsertarTexto()
        ' Integer division by / gives a Double that is rounded to Integer, half to even, so a
        ' width of 301 yields X = 150.
        InsertarTexto(New Point(PanelEdicion.Width / 2, PanelEdicion.Height / 2)) ' Lo inserta en el centro
    End Sub


    ''' <summary>
    ''' The new panel starts as "TXT" in the font currently chosen in FontDialog1, at the proposed
    ''' point with its default size, and is brought in front of existing elements.
    ''' </summary>
    Public Sub InsertarTexto(puntoPropuesto As Point)
        Dim PaneldeEdicion As New PanelResize
        With PaneldeEdicion
            .zTexto = "TXT"
            .zColorFuente = Color.Black
            .zFuente = Me.FontDialog1.Font
            .zCodSeccion = FrmControl.SeccionActual.codSeccion
        End With
        PaneldeEdicion.EstablecerFrmCondiciones(m_FrmCondiciones)
        Me.PanelEdicion.Controls.Add(PaneldeEdicion)
        PaneldeEdicion.zBordes = New Rectangle(puntoPropuesto, PaneldeEdicion.Size)
        Me.PanelEdicion.seleccionPanel(PaneldeEdicion)
        PaneldeEdicion.BringToFront()

        ' For every multiline type except Rft, FormTexto edits the text modally, limited to the
        ' edit panel's bounds; Rft panels skip the dialog.
        If PaneldeEdicion.zTipoMultiline <> zModImpresionDeclaracions.enumTipoMultiline.Rft Then
            Using frmTexto As New FormTexto
                frmTexto.limite = PanelEdicion.Bounds
                frmTexto.PaneldeEdicion = PaneldeEdicion
                frmTexto.ShowDialog()
            End Using
        End If
        ' Re-reads zBordes from the actual Bounds so it matches whatever size or position the text
        ' dialog left.
        PaneldeEdicion.zBordes = PaneldeEdicion.Bounds
        PaneldeEdicion.Refresh()
        ' The click handler is attached last, so the panel only becomes re-selectable once it is
        ' fully set up.
        AddHandler PaneldeEdicion.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel
    End Sub


    Private Sub ImagenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImagenToolStripMenuItem.Click
        InsertarImagen(New Rectangle(Me.PanelEdicion.PuntoDeMenu, New Size(100, 100)))
    End Sub

    Public Sub InsertarImagen()
        InsertarImagen(New Rectangle(PanelEdicion.Width / 2, PanelEdicion.Height / 2, 100, 100)) ' Lo inserta en el centro
    End Sub

    Public Sub InsertarImagen(BordePropuesto As Rectangle)


        ' The panel is added before the file dialog opens; if the user cancels, it is removed and
        ' disposed so no empty image is left behind.
        Dim PanelImagen As New PanelResize

        With PanelImagen
            .zColorFondo = Color.Black
            .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN
            .zCodSeccion = FrmControl.SeccionActual.codSeccion
        End With

        Me.PanelEdicion.Controls.Add(PanelImagen)

        ' Cleared so the dialog does not preselect the previously chosen file.
        Me.OpenFileDialogImagen.FileName = ""

        If Me.OpenFileDialogImagen.ShowDialog() = DialogResult.OK Then
            PanelImagen.zNombreFicheroImagen = OpenFileDialogImagen.FileName
        Else
            PanelEdicion.Controls.Remove(PanelImagen)
            PanelImagen.Dispose()
            Exit Sub
        End If

        ' The default size is 100x100 at the proposed corner, whatever the real size of the chosen
        ' image.
        PanelImagen.zBordes = BordePropuesto
        PanelEdicion.seleccionPanel(PanelImagen)
        PanelImagen.BringToFront()
        AddHandler PanelImagen.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel
        PanelEdicion.Refresh()
    End Sub


    Public Sub LineaHorizontalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LineaHorizontalToolStripMenuItem.Click

        ' A horizontal line only needs a Y position, taken from the right-click point.
        InsertarLinea(PanelResize.enumOrientacion.HORIZONTAL, Me.PanelEdicion.PuntoDeMenu.Y)


    End Sub

    Private Sub LineaVerticalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LineaVerticalToolStripMenuItem.Click
        InsertarLinea(PanelResize.enumOrientacion.VERTICAL, Me.PanelEdicion.PuntoDeMenu.X)
    End Sub

    Public Sub InsertarLinea(Orientacion As PanelResize.enumOrientacion)
        If Orientacion = PanelResize.enumOrientacion.VERTICAL Then
            InsertarLinea(Orientacion, PanelEdicion.Width / 2)
        Else
            InsertarLinea(Orientacion, PanelEdicion.Height / 2)
        End If
    End Sub

    ''' <summary>
    ''' Lines keep a 5-pixel margin on each side; for example, a 600-pixel-wide panel gets a
    ''' horizontal line from X = 5 with width 590 and thickness 1.
    ''' </summary>
    Public Sub InsertarLinea(Orientacion As PanelResize.enumOrientacion, posicion As Integer)

        Dim PanelLinea As New PanelResize
        With PanelLinea
            .zColorFondo = Color.Black
            .zCodSeccion = FrmControl.SeccionActual.codSeccion
            .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA


        End With
        PanelEdicion.Controls.Add(PanelLinea)
        ' Orientation is set after the panel is added and before the size, which decides which
        ' axis spans the panel.
        PanelLinea.Orientacion = Orientacion
        Select Case Orientacion
            Case PanelResize.enumOrientacion.HORIZONTAL
                PanelLinea.Location = New Point(5, posicion)
                PanelLinea.Size = New Size(PanelEdicion.Width - 10, 1)
            Case Else
                PanelLinea.Location = New Point(posicion, 5)
                PanelLinea.Size = New Size(1, PanelEdicion.Height - 10)
        End Select


        PanelEdicion.seleccionPanel(PanelLinea)
        PanelLinea.BringToFront()

        AddHandler PanelLinea.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel
    End Sub

    Public Sub RectanguloToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RectanguloToolStripMenuItem.Click
        InsertarRectangulo(New Rectangle(PanelEdicion.PuntoDeMenu, New Size(100, 100)))
    End Sub


    Public Sub InsertarRectangulo()
        InsertarRectangulo(New Rectangle(New Point(PanelEdicion.Width / 2, PanelEdicion.Height / 2), New Size(100, 100)))
    End Sub

    Public Sub InsertarRectangulo(BordePropuesto As Rectangle)
        Dim PanelRectangulo As New PanelResize
        With PanelRectangulo
            .zCodSeccion = FrmControl.SeccionActual.codSeccion
            .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.RECTANGULO
            .zPenBorde = New Pen(Color.Black, 2)
        End With
        PanelEdicion.Controls.Add(PanelRectangulo)
        ' r is not used by the lines that follow.
        Dim r As New Size(100, 100)
        PanelRectangulo.zBordes = BordePropuesto

        PanelEdicion.seleccionPanel(PanelRectangulo)
        ' Sent to the back rather than the front, so a rectangle drawn as a frame does not cover
        ' the elements inside it.
        PanelRectangulo.SendToBack()

        AddHandler PanelRectangulo.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel
    End Sub

    ''' <summary>
    ''' The panel is built from the element chosen elsewhere and gets FontDialog1's current font
    ''' plus a tooltip showing the associated field name.
    ''' </summary>
    Public Sub InsertarCampoAsociado(pr As zIImpresionElementos)
        Dim PanelCampoAsociado As New PanelResize(pr)

        PanelCampoAsociado.EstablecerFrmCondiciones(m_FrmCondiciones)

        PanelCampoAsociado.zFuente = Me.FontDialog1.Font
        PanelEdicion.Controls.Add(PanelCampoAsociado)

        ToolTipCampoAsociado.SetToolTip(PanelCampoAsociado, PanelCampoAsociado.zNombreCampoAsociado)

        ' EsPuntoMenu is set only by the context-menu handler; when it is set, the field goes to
        ' the right-click point, otherwise to the centre of the panel.
        If EsPuntoMenu Then
            PanelCampoAsociado.zBordes = New Rectangle(PanelEdicion.PuntoDeMenu, PanelCampoAsociado.Size)
        Else
            PanelCampoAsociado.zBordes = New Rectangle(PanelEdicion.Width / 2, PanelEdicion.Height / 2, PanelCampoAsociado.Width, PanelCampoAsociado.Height)
        End If


        PanelEdicion.seleccionPanel(PanelCampoAsociado)
        PanelCampoAsociado.BringToFront()

        AddHandler PanelCampoAsociado.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel

        ' Reset after use, so a later insertion that does not come from the context menu falls
        ' back to the centre.
        EsPuntoMenu = False
    End Sub

    Dim EsPuntoMenu As Boolean = False
    Private Sub CampoAsociadoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CampoAsociadoToolStripMenuItem.Click
        ' The flag is set before the call so that InsertarCampoAsociado, if it is reached, places
        ' the field at the menu point.
        EsPuntoMenu = True
        FrmControl.InsertarCampoAsociado()
    End Sub

    Private Sub CodigoDeBarrasToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CodigoDeBarrasToolStripMenuItem.Click
        InsertarCodigoDeBarras(New Rectangle(PanelEdicion.PuntoDeMenu, New Size(100, 100)))
    End Sub
    Public Sub InsertarCodigoDeBarras()
        InsertarCodigoDeBarras(New Rectangle(PanelEdicion.Width / 2, PanelEdicion.Height / 2, 100, 100)) ' Lo inserta en el centro
    End Sub
    Public Sub InsertarCodigoDeBarras(BordePropuesto As Rectangle)
        ' Barcodes do not use FontDialog1; they always start in Arial 8, black on white, with
        ' sample text "123" aligned left.
        Dim nuevaFuente As New Font("Arial", 8)
        Dim pr As ElementoDisenyo
        pr = New ElementoDisenyo
        With pr
            .zBordes = BordePropuesto
            .zCodSeccion = FrmControl.SeccionActual.codSeccion
            .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS
            .zColorFondo = Color.White
            .zFuente = nuevaFuente
            .zColorFuente = Color.Black
            .zTexto = "123"
            .zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
        End With

        Dim PanelCodBarras As New PanelResize(pr)
        ' Needs m_FrmPropiedadesCodBarras, which is created in Load, so this is only valid after
        ' the form has loaded.
        PanelCodBarras.FormDePropiedadesCodBarras = Me.m_FrmPropiedadesCodBarras
        Me.PanelEdicion.Controls.Add(PanelCodBarras)

        PanelCodBarras.zBordes = BordePropuesto
        PanelCodBarras.BringToFront()
        PanelCodBarras.Invalidate()
        PanelEdicion.Refresh() 'para que se pinten los elementos anteriores
        ' The panel is already visible while the properties dialog is open; any result other than
        ' OK removes and disposes it.
        If PanelCodBarras.MostrarPropiedades() <> DialogResult.OK Then
            PanelEdicion.Controls.Remove(PanelCodBarras)
            PanelCodBarras.Dispose()
            Exit Sub
        End If

        ' The tooltip is set after the dialog, so it shows the associated field name as left by
        ' the properties dialog.
        ToolTipCampoAsociado.SetToolTip(PanelCodBarras, PanelCodBarras.zNombreCampoAsociado)
        PanelEdicion.seleccionPanel(PanelCodBarras)
        AddHandler PanelCodBarras.PanelSeleccionClick, AddressOf PanelEdicion.seleccionPanel

    End Sub

    Private Sub PanelEdicion_Resize(sender As Object, e As System.EventArgs) Handles PanelEdicion.Resize
        ' Keeps the rulers the same length as the edit area whenever it is resized.
        ReglaHorizontal.Width = PanelEdicion.Width
        ReglaVertical.Height = PanelEdicion.Height
    End Sub

    ''' <summary>
    ''' After confirmation, a left double-click on the horizontal ruler adds a vertical guide line
    ''' at that X.
    ''' </summary>
    Private Sub ReglaHorizontal_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ReglaHorizontal.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If zInterCU.MessageBoxQuestion(Traduc(11462), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) <> Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim PaneldeEdicion As New PanelResize
            With PaneldeEdicion
                .zColorFondo = Color.Aquamarine
                .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA
                .Orientacion = PanelResize.enumOrientacion.VERTICAL
                ' e.X is relative to the ruler, so adding ButtonHerramientas.Width moves it into
                ' form coordinates; the guide spans the full form height.
                .Location = New Point(e.X + ButtonHerramientas.Width, 0)
                .Size = New System.Drawing.Size(1, Me.Height)
            End With
            ' Guides are added to the form itself, not to PanelEdicion, and get no selection
            ' handler, so they are not selected like design elements.
            Me.Controls.Add(PaneldeEdicion)

            PaneldeEdicion.BringToFront()
        End If
    End Sub


    Private Sub ReglaVertical_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ReglaVertical.MouseDoubleClick


        If e.Button = Windows.Forms.MouseButtons.Left Then
            If zInterCU.MessageBoxQuestion(Traduc(11463), MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False) <> Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim PaneldeEdicion As New PanelResize
            With PaneldeEdicion
                .zColorFondo = Color.Aquamarine
                .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA
                .Orientacion = PanelResize.enumOrientacion.HORIZONTAL
                ' The same conversion on the other axis: e.Y is offset by Panel1's top, and the
                ' guide spans the full form width.
                .Location = New Point(0, e.Y + Panel1.Location.Y)
                .Size = New Size(Me.Width, 1)
            End With
            Me.Controls.Add(PaneldeEdicion)

            PaneldeEdicion.BringToFront()
        End If

    End Sub

    Private Sub FormDisenyo_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.LocationChanged
        ' Moves both tool windows with the form; with the form at (100,50) and FrmPosicionyTamanyo
        ' 200 wide, they go to (101,81) and (301,81).
        If m_FormularioCargado Then
            Dim posicion As New Point
            posicion.X = Me.Bounds.Location.X + 1
            posicion.Y = Me.Bounds.Location.Y + 31
            FrmPosicionyTamanyo.Location = posicion
            posicion.X = posicion.X + FrmPosicionyTamanyo.Width
            FrmControl.Location = posicion
        End If
    End Sub

    Private Sub FormDisenyo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The position-and-size window is shown first, because FrmControl is placed immediately to
        ' its right using its width.
        FrmPosicionyTamanyo = New FormPosicionYTamanyo
        FrmPosicionyTamanyo.Show()
        Dim posicion As New Point
        posicion.X = Me.Bounds.Location.X + 1
        posicion.Y = Me.Bounds.Location.Y + 31
        FrmPosicionyTamanyo.Location = posicion

        ' FrmControl receives the design file, filter, metrological and QR flags and the test
        ' object stored by InicializarDisenyo.
        FrmControl = New FormControl With {.FormDisenyo = Me}
        FrmControl.EstablecerMascaraYFiltro(m_NombreCDS, m_FiltroAplicacion, m_MetrologicoAccesible, m_QRFiscalForzado, m_ValidarQRVF, m_ValidarQRTBAI, Me.m_ProbadorDisenyo)
        FrmControl.zEstablecerMascaraNombreDisenyo(m_MascaraNombredisenyo)
        FrmControl.Show()
        posicion.X = posicion.X + FrmPosicionyTamanyo.Width ' comentar para posicionar debajo de FrmPosicionyTamanyo
        FrmControl.Location = posicion
        ' As owned forms, both tool windows stay in front of this form and are minimized and
        ' closed with it.
        Me.AddOwnedForm(FrmControl)
        Me.AddOwnedForm(FrmPosicionyTamanyo)

        Me.PanelEdicion.setFormPosTamanyo(FrmPosicionyTamanyo)

        ' Set only once both tool windows exist; FormDisenyo_LocationChanged depends on this.
        m_FormularioCargado = True

        ' The conditions window gets its own field-selection form configured with the same design
        ' file, filter and mask.
        Dim FrmCa As New FormCampoAsociado
        FrmCa.NombreCDS = m_NombreCDS
        FrmCa.FiltroAplicacion = m_FiltroAplicacion
        FrmCa.MascaraNombreDisenyo = m_MascaraNombredisenyo
        m_FrmCondiciones.AsignarCamposAsociados(FrmCa)

        m_FrmCondiciones.EstablecerDsCondiciones(New DsDisenyoCondiciones)

        ' The shared barcode properties window gets a field-selection form limited to barcode
        ' fields for the current section, which closes as soon as a field is chosen.
        m_FrmPropiedadesCodBarras = New FormCodigoDeBarras With {.MostrarCamposAsociados = True}
        Dim FrmCodBarras As New FormCampoAsociado With {.NombreCDS = m_NombreCDS,
                                                    .FiltroAplicacion = m_FiltroAplicacion,
                                                    .CodSeccion = FrmControl.SeccionActual.codSeccion,
                                                    .MostrarCamposCodigoDeBarras = True,
                                                    .MascaraNombreDisenyo = m_MascaraNombredisenyo,
                                                    .CierreDirectoEnEleccion = True}
        FrmCodBarras.CodSeccion = FrmControl.SeccionActual.codSeccion
        m_FrmPropiedadesCodBarras.Inicializar(FrmCodBarras, m_MascaraNombredisenyo)

        'abrir imagen

        OpenFileDialogImagen.CheckFileExists = True
        OpenFileDialogImagen.InitialDirectory = zClsAplicacion.Rutas.Imagenes

        OpenFileDialogImagen.Filter = String.Format("{0} JPEG (*.jpg,*.jpeg)|*.jpg;*.jpeg|{1} (*.bmp)|*.bmp|{2} (*.Ico)|*.ico|{3}(*.jpg,*.jpeg,*.bmp,*.Ico)|*.ico;*.bmp;*.jpeg;*.jpg",
                    Traduc(2014),
                    Traduc(11292),
                    Traduc(11293),
                    Traduc(11466))

        ' FilterIndex is 1-based, so 4 preselects the fourth, combined entry listing all accepted
        ' image types.
        OpenFileDialogImagen.FilterIndex = 4
        OpenFileDialogImagen.RestoreDirectory = True
        OpenFileDialogImagen.Multiselect = False

        FontDialog1.FontMustExist = True
        FontDialog1.ShowApply = False
        FontDialog1.ShowEffects = True
        ' The font dialog starts with the edit panel's font; the label shows family and size
        ' formatted with "#.##", so 8.25 shows as "8.25" and 10 as "10".
        FontDialog1.Font = PanelEdicion.Font
        FuenteToolStripLabel.Text = String.Format("{0}; {1:#.##}", FontDialog1.Font.FontFamily.Name, FontDialog1.Font.Size)
        FuenteToolStripLabel.Font = FontDialog1.Font
        ' Translation runs last, after all controls have been configured.
        TraducirFormulario()
    End Sub

    Private Sub Form_KeyDown(sender As Object, _
        e As KeyEventArgs) Handles Me.KeyDown

        ' Marks the Alt+F4 key combination as handled within this form's KeyDown.
        If (e.Alt And e.KeyCode = Keys.F4) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Returns Nothing after showing a message when the design file for the mask does not exist, so
    ''' callers must check the result before showing it.
    ''' </summary>
    Public Shared Function DameNuevoForm(Mascara As zModImpresionDeclaracions.enumMascaraNombreDisenyo,
                                          ByVal strAplicacion As String,
                                          AppConQRVF As Boolean,
                                          AppConQRTBAI As Boolean,
                                          p As ClsPruebaDeDisenyos.PruebasFactory) As FormDisenyo

        If p Is Nothing Then
            Throw New ArgumentNullException(NameOf(p))
        End If

        If String.IsNullOrEmpty(strAplicacion) Then
            Throw New ArgumentException($"'{NameOf(strAplicacion)}' no puede ser nulo ni estar vacío.", NameOf(strAplicacion))
        End If

        Dim Frm As FormDisenyo
        Dim FiltroAplicacion As String = ""
        Dim MetrologicoAccesible As Boolean = False


        ' The application filter is only resolved for the masks listed here; other masks keep an
        ' empty filter.
        If {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIPDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.PMODRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.EMPDRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.TPAVALRV,
           zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMESRV}.Contains(Mascara) Then
            FiltroAplicacion = zModImpresionDeclaracions.DameFiltroPorAplicacion(strAplicacion)

            If Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV Or
                Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV Then
                ' Only reached for TIBDRV or FREDRV; strAplicacion must then be numeric, or
                ' Integer.Parse throws FormatException, and codes 2, 9, 12 and 19 turn on
                ' MetrologicoAccesible.
                Select Case Integer.Parse(strAplicacion)
                    Case 2, 9, 12, 19
                        MetrologicoAccesible = True 'indica si el cliente es metrologico
                End Select
            End If

        End If

        Dim NombreCDS As String = zModImpresionDeclaracions.RutaFicheroCDS(Mascara)

        If Not (IO.File.Exists(NombreCDS)) Then
            zInterCU.MessageBoxOk(Traduc(11467) & " " & NombreCDS, zMsgBox.EstiloBasico.Medio, 0, False)
            Frm = Nothing
        Else
            Frm = New FormDisenyo

            'indica si tiene capacidad de lectura con QR
            Dim conPosibilidadQR As Boolean = False
            Dim disenyoDeFiscal As Boolean = False
            ' When neither QR option is enabled for the application, both flags stay False and no
            ' QR validation or forced fiscal QR is passed on.
            If AppConQRVF OrElse AppConQRTBAI Then
                conPosibilidadQR = {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV,
                                    zModImpresionDeclaracions.enumMascaraNombreDisenyo.PMODRV}.Contains(Mascara)

                ' This value is passed as the QRFiscalForzado argument of InicializarDisenyo.
                disenyoDeFiscal = (Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV) OrElse
                                    (Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV) OrElse
                                    (Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV) OrElse
                                    (Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV)
            End If

            ' Each QR validation flag requires both the application option and a QR-capable mask;
            ' for example, ALBDRV with QRVF only gives ValidarQRVF True, ValidarQRTBAI False and
            ' no fiscal forcing.
            Frm.InicializarDisenyo(NombreCDS, Mascara, FiltroAplicacion, MetrologicoAccesible, disenyoDeFiscal, AppConQRVF And conPosibilidadQR, AppConQRTBAI And conPosibilidadQR, p.DamePruebas(Mascara))
        End If
        Return Frm
    End Function

    ''' <summary>
    ''' Overridable so that a derived form can add its own translations; it is called at the end of
    ''' Load.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        CampoAsociadoToolStripMenuItem.Text = Traduc(11454)
        CodigoDeBarrasToolStripMenuItem.Text = Traduc(10920)
        Me.Text = Traduc(11455)  'Diseño Impresión
        ImagenToolStripMenuItem.Text = Traduc(2014)
        LineaHorizontalToolStripMenuItem.Text = Traduc(11456)
        LineaVerticalToolStripMenuItem.Text = Traduc(11457)
        RectanguloToolStripMenuItem.Text = Traduc(11458)
        TextoToolStripMenuItem.Text = Traduc(7385)


    End Sub

    Private Sub FuenteToolStrip_Click(sender As System.Object, e As System.EventArgs) Handles FuenteToolStripButton.Click, FuenteToolStripLabel.Click
        ' Only a confirmed choice changes the label and FontDialog1.Font, which later text and
        ' associated-field insertions use.
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FuenteToolStripLabel.Text = String.Format("{0}; {1:#.##}", FontDialog1.Font.FontFamily.Name, FontDialog1.Font.Size)
            FuenteToolStripLabel.Font = FontDialog1.Font
        End If



    End Sub

End Class
