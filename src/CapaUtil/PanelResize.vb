' Implements a movable, resizable design element for a print-layout editor: a user control that
' shows text, a line, a guide line, an image or a barcode, and carries the field binding and
' condition data read through the zIImpresionElementos interface. Mouse and arrow-key input move
' or resize it inside its parent, and the zBordes setter clamps every new rectangle to the parent
' and to the minimum size that EstablecerTamanyos computes. Changes to text, font, border pen,
' orientation or multiline mode recompute that minimum first. The host learns of moves, resizes
' and selection clicks through the three events, and the context menu routes to properties,
' z-order changes or self-removal.
Imports System.Drawing.Drawing2D
Imports CapaRecursos
Imports System.IO

<System.Serializable()> Partial Public Class PanelResize
    Inherits UserControl
    Implements zIImpresionElementos

    Private m_Texto As String = ""
    Private m_tipo As zModImpresionDeclaracions.TipoElemento = zModImpresionDeclaracions.TipoElemento.TEXTO
    Private m_AlineacionTexto As zModImpresionDeclaracions.enumAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
    <NonSerialized()> Private m_PenBorde As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Transparent, 0)
    Private m_FicheroImagen As String = Nothing
    Private m_Seccion As Integer
    <NonSerialized()> Private m_CampoAsociado As zDsConfiguracionDisenyo.CamposAsociadosRow = Nothing
    ''' <summary>
    ''' Condition-set code used by text elements; -1 means none, and AutoEliminacion only deletes
    ''' stored condition rows when this is greater than 0.
    ''' </summary>
    Private m_CodCondiciones As Integer = -1
    Private m_CodBarras As PropiedadesCodBarras = Nothing

    Private m_TipoMultiline As zModImpresionDeclaracions.enumTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine 'informa si el componente permite varias lineas o no
    Private m_MostrarContextMenu As Boolean = True

    ''' <summary>
    ''' Moving and resizing are mutually exclusive drag states set in OnMouseDown, read in
    ''' OnMouseMove and cleared in OnMouseUp.
    ''' </summary>
    Private m_Moviendo As Boolean = False 'indica si el componente se ha cogido a mano para moverlo
    Private m_CambiandoTamanyo As Boolean = False
    Private m_BordeSeleccion As Lineas = Lineas.Ninguna 'linea que se ha seleccionado para cambiar de tamanyo
    Private m_PuntodeClick As Point = Point.Empty 'punto en el que se ha clickado en el componente
    Private Esquina As Point
    ''' <summary>
    ''' BackColor saved at mouse-down and restored at mouse-up, because OnMouseMove paints the panel
    ''' dark gray while it is dragged.
    ''' </summary>
    Private m_AntiguoColor As Color = Color.Transparent
    Private m_Seleccion As Boolean
    Private m_Orientacion As enumOrientacion = enumOrientacion.HORIZONTAL
    Private m_ColorMarco As Color = Color.Transparent
    Private m_AnchuraMarco As Integer

    ''' <summary>
    ''' Smallest allowed size, recomputed by EstablecerTamanyos and enforced by the zBordes setter;
    ''' the (1,1) start value is the only limit in force until the first recompute.
    ''' </summary>
    Private m_minSize As System.Drawing.Size = New System.Drawing.Size(1, 1)
    ''' <summary>
    ''' Lets the first text assignment snap the control to its measured minimum size; later text
    ''' changes can only grow it.
    ''' </summary>
    Private primerTexto As Boolean = True
    Private m_CtrlCodBarras As AbcnetDualLib.AbcnetDual = Nothing
    <NonSerialized()> Private m_FrmCondiciones As FormCondiciones = Nothing

    ''' <summary>
    ''' PanelMoviendo passes the new location and the offset applied; PanelCambioTamanyo passes the
    ''' new size; PanelSeleccionClick passes this panel on a single left click.
    ''' </summary>
    Public Event PanelMoviendo(ByVal punto As Point, ByVal Incremento As Size)
    Public Event PanelCambioTamanyo(ByVal tamanyo As Size)
    Public Event PanelSeleccionClick(ByVal panelr As PanelResize)

    Private m_SeleccionClick As Boolean
    Property SeleccionClick() As Boolean
        Get
            Return m_SeleccionClick
        End Get
        Set(ByVal value As Boolean)
            ' Click selection replaces the gray highlight; the control is repainted and takes
            ' focus so that OnKeyDown receives the arrow keys that move it.
            SeleccionGris = False
            m_SeleccionClick = value
            Refresh()
            Me.Select()
        End Set
    End Property
    ''' <summary>
    ''' Indica si el componente ha sido seleccionado por un usuario. DEVUELVE TRUE SI ESTA EN GRIS
    ''' </summary>
    ''' <value>True indica que el control esta seleccionado false que no esta seleccionado</value>
    ''' <remarks>Solo se muestra el borde si tiene focus the entrada</remarks>
    Public Property SeleccionGris() As Boolean
        Get
            Return _SeleccionGris
        End Get
        Set(ByVal value As Boolean)
            _SeleccionGris = value
        End Set
    End Property

    Private _SeleccionGris As Boolean
    ''' <summary>
    ''' Arrow keys, alone or with Shift, are reported as input keys so they reach OnKeyDown instead
    ''' of moving focus to another control.
    ''' </summary>
    Protected Overrides Function IsInputKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Left, Keys.Up, Keys.Right, Keys.Down
                Return True
            Case Keys.Shift Or Keys.Left, Keys.Shift Or Keys.Up, Keys.Shift Or Keys.Right, Keys.Shift Or Keys.Down
                Return True
        End Select

        Return MyBase.IsInputKey(keyData)
    End Function

    Private m_ModoEdicion As Boolean = True

    <NonSerialized()> Private mFormDePropiedadesCodBarras As FormCodigoDeBarras

    Sub New()
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Añada cualquier inicialización después de la llamada a InitializeComponent().
        m_PenBorde.Width = 0

    End Sub

    ''' <summary>
    ''' Devuelve un nuevo control PanelResize con las propiedades de iElemento
    ''' </summary>
    ''' <param name="iElemento">elemento desde el que se copian todas las propiedades. 
    ''' NUNCA se copia el CampoAsociado del iElemento</param>
    ''' <remarks></remarks>
    Sub New(ByVal iElemento As zIImpresionElementos)
        'Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' The image path is assigned through the property so the image file is loaded now and the
        ' path is stored in relative form.
        If iElemento.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
            zNombreFicheroImagen = iElemento.zNombreFicheroImagen
        End If

        m_tipo = iElemento.zTipoDeControl

        m_TipoMultiline = iElemento.zTipoMultiline

        ' Font is set directly rather than through zFuente, so no minimum size is computed until
        ' EstablecerTamanyos at the end of the constructor.
        Font = iElemento.zFuente

        ' Text is copied into the field, not through zTexto, so primerTexto stays True and the
        ' first later text edit still snaps the size.
        m_Texto = iElemento.zTexto
        ' The panel has no parent yet, so the zBordes setter skips parent clamping and only
        ' applies the default 1x1 minimum and, for lines, sets the orientation from the aspect
        ' ratio.
        zBordes = iElemento.zBordes
        m_Seccion = iElemento.zCodSeccion
        m_AlineacionTexto = iElemento.zAlineacionTexto
        m_tipo = iElemento.zTipoDeControl

        ' A detached associated-field row is built only when the source has a non-empty key; the
        ' constructor never reuses the source's own row.
        If String.IsNullOrEmpty(iElemento.zKeyCampoAsociado) = False Then
            Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
            m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow()
            dtCampoAsociado.Dispose()
            m_CampoAsociado.NombreCampoAsociado = iElemento.zNombreCampoAsociado
            m_CampoAsociado.KeyCampo = iElemento.zKeyCampoAsociado
            m_CampoAsociado.KeyTabla = iElemento.zKeyTablaAsociada
            m_CampoAsociado.StrFormato = iElemento.zFormatoTextoAsociado
            m_CampoAsociado.Condicion1 = iElemento.zCondicion1
            m_CampoAsociado.Condicion2 = iElemento.zCondicion2
            m_CampoAsociado.Condicion3 = iElemento.zCondicion3
            m_CampoAsociado.Resultado1 = iElemento.zResultado1
            m_CampoAsociado.Resultado2 = iElemento.zResultado2
            m_CampoAsociado.Resultado3 = iElemento.zResultado3
        End If
        m_CodCondiciones = iElemento.zCodCondiciones
        zColorFondo = iElemento.zColorFondo
        zColorFuente = iElemento.zColorFuente
        zPenBorde = iElemento.zPenBorde
        ' Barcodes get their own rendering control; with no source properties the text becomes
        ' "123" with default properties, otherwise the properties are cloned so later edits here
        ' do not change the source element.
        If zTipoDeControl = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
            m_CtrlCodBarras = New AbcnetDualLib.AbcnetDual
            m_CtrlCodBarras.SerialNo = "ABCNET_SERIAL_PLACEHOLDER"
            If iElemento.zCodBarras Is Nothing Then
                m_Texto = "123"
                m_CodBarras = New PropiedadesCodBarras
            Else
                m_CodBarras = iElemento.zCodBarras.Clone()
            End If
            m_CodBarras.ActualizarControlDesdePropiedades(m_CtrlCodBarras, Me)
        End If
        EstablecerTamanyos()
    End Sub

    ''' <summary>
    ''' Returns the edge within 5 pixels of the point, or Ninguna. In the bottom-right corner the
    ''' orientation decides: a horizontal panel reports Derecha first, a vertical one Abajo.
    ''' Example: Width 100, Height 20, point (97,18) gives Derecha when horizontal and Abajo when
    ''' vertical.
    ''' </summary>
    Private Function BordeSeleccionado(ByVal punto As Point) As Lineas
        If Orientacion = enumOrientacion.HORIZONTAL Then
            If Width - 5 < punto.X Then Return Lineas.Derecha
            If punto.Y > Height - 5 Then Return Lineas.Abajo
        Else
            If punto.Y > Height - 5 Then Return Lineas.Abajo
            If Width - 5 < punto.X Then Return Lineas.Derecha
        End If
        Return Lineas.Ninguna
    End Function

    ''' <summary>
    ''' The conditions form is kept only for text elements; AutoEliminacion and the properties
    ''' dialog use it for text panels that have conditions.
    ''' </summary>
    Public Sub EstablecerFrmCondiciones(ByVal frmCondiciones As FormCondiciones)
        If m_tipo = zModImpresionDeclaracions.TipoElemento.TEXTO Then
            m_FrmCondiciones = frmCondiciones
        End If
    End Sub

    Public Property FormDePropiedadesCodBarras() As FormCodigoDeBarras
        Get
            Return mFormDePropiedadesCodBarras
        End Get
        Set(ByVal value As FormCodigoDeBarras)
            mFormDePropiedadesCodBarras = value
        End Set
    End Property

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' Keyboard moves only apply while the panel is click-selected. Each arrow or
        ' numeric-keypad key moves 1 pixel, Shift alone 5, and Ctrl 10 whether or not Shift is
        ' also held.
        If m_SeleccionClick Then
            If e.KeyCode = Keys.Delete Then
                AutoEliminacion()
            End If
            Dim avance As Integer = 1
            If e.Modifiers = Keys.Shift Then
                avance = 5
            End If
            If e.Control Then
                avance = 10
            End If
            Dim Incremento As New Size(0, 0)
            If e.KeyCode = Keys.Right Or e.KeyCode = Keys.NumPad6 Then Incremento.Width = avance
            If e.KeyCode = Keys.Left Or e.KeyCode = Keys.NumPad4 Then Incremento.Width = -avance
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.NumPad8 Then Incremento.Height = -avance
            If e.KeyCode = Keys.Down Or e.KeyCode = Keys.NumPad2 Then Incremento.Height = avance
            ' Moving goes through zBordes, so the new location is clamped inside the parent; the
            ' event carries the requested offset, which can differ from the real move once
            ' clamped.
            zBordes = New Rectangle(Me.Location + Incremento, zBordes.Size)
            RaiseEvent PanelMoviendo(Me.Location, Incremento)
        End If
    End Sub
    Public Property Orientacion() As enumOrientacion
        Get
            Return m_Orientacion
        End Get
        Set(ByVal value As enumOrientacion)
            ' Orientation changes the minimum size of lines, so it is recomputed at once.
            m_Orientacion = value
            EstablecerTamanyos()
        End Set
    End Property
    Public Property CampoAsociado() As zDsConfiguracionDisenyo.CamposAsociadosRow
        Get
            Return m_CampoAsociado
        End Get
        Set(ByVal value As zDsConfiguracionDisenyo.CamposAsociadosRow)
            m_CampoAsociado = value
        End Set
    End Property
    Public Property zModoEdicion() As Boolean
        Get
            Return m_ModoEdicion
        End Get
        Set(ByVal value As Boolean)
            m_ModoEdicion = value
            ' Leaving edit mode also removes the context menu, and the mouse handlers below stop
            ' acting while this is False.
            If Not m_ModoEdicion Then zDeshabilitarContextMenu()
        End Set
    End Property
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        ' Re-assigning the current bounds runs the zBordes setter now that a parent exists, so a
        ' panel loaded outside the parent area is pulled back in.
        zBordes = Me.Bounds

        ' Image and barcode panels show their content through the stretched Picture, so the panel
        ' background is made transparent.
        If m_tipo = zModImpresionDeclaracions.TipoElemento.IMAGEN Or m_tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
            BackColor = Color.Transparent
            Picture.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        EstablecerTamanyos()
        ' When zDeshabilitarContextMenu ran before load, this flag is False and no menu is built.
        If m_MostrarContextMenu Then
            ContextMenuStrip = New ContextMenuStrip()
            ' Guide lines get only the delete item; other elements also get properties,
            ' bring-to-front and send-to-back. Item names are upper-cased to match the cases in
            ' AccionMenu.
            If zTipoDeControl <> zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then
                ContextMenuStrip.Items.Add(zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(2490)))
                ContextMenuStrip.Items.Item(ContextMenuStrip.Items.Count - 1).Name = "Prop".ToUpper
                ContextMenuStrip.Items.Add(Traducs.Traducs.Traduc(6793)) 'Frente
                ContextMenuStrip.Items.Item(ContextMenuStrip.Items.Count - 1).Name = "frente".ToUpper
                ContextMenuStrip.Items.Add(Traducs.Traducs.Traduc(6794)) 'Fondo
                ContextMenuStrip.Items.Item(ContextMenuStrip.Items.Count - 1).Name = "fondo".ToUpper
            End If
            If m_tipo = zModImpresionDeclaracions.TipoElemento.IMAGEN Or m_tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
                ' Picture fills almost the whole panel, so it shares the menu to make right-clicks
                ' on the image open the same options.
                Picture.ContextMenuStrip = ContextMenuStrip
            End If
            ContextMenuStrip.Items.Add(Traducs.Traducs.Traduc(6796)) 'Eliminar
            ContextMenuStrip.Items.Item(ContextMenuStrip.Items.Count - 1).Name = "SUPR".ToUpper
            AddHandler ContextMenuStrip.ItemClicked, AddressOf AccionMenu
        End If

    End Sub
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        If m_tipo = zModImpresionDeclaracions.TipoElemento.IMAGEN AndAlso Picture.Image IsNot Nothing Then
            Picture.Show()
        End If
        ' A barcode with no image yet is rendered on the spot from the barcode control into the
        ' Picture.
        If m_tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
            If Picture.Image IsNot Nothing Then
                Picture.Show()
            Else
                Dim gr As Graphics = Picture.CreateGraphics
                Picture.Image = m_CtrlCodBarras.Barcode(gr)
                gr.Dispose()
            End If
        End If
        If m_tipo = zModImpresionDeclaracions.TipoElemento.TEXTO AndAlso zTexto <> "" Then
            Dim sf As New StringFormat()
            ' Single-line text is drawn without wrapping, matching how EstablecerTamanyos measures
            ' it; multiline text wraps at word boundaries.
            If m_TipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine Then
                sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
                sf.Trimming = StringTrimming.None
            Else
                sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces
                sf.Trimming = StringTrimming.Word
            End If

            Dim rect As RectangleF = ClientRectangle
            ' The text rectangle is shrunk by the border width on each side so the text does not
            ' overlap the border.
            If m_PenBorde.Width > 0 Then rect.Inflate(-m_PenBorde.Width, -m_PenBorde.Width)

            sf.LineAlignment = StringAlignment.Near
            Select Case m_AlineacionTexto
                Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                    sf.Alignment = StringAlignment.Far
                Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                    sf.Alignment = StringAlignment.Center
                Case Else
                    sf.Alignment = StringAlignment.Near
            End Select

            Dim brush As New System.Drawing.SolidBrush(ForeColor)
            e.Graphics.DrawString(zTexto, Font, brush, rect, sf)
            brush.Dispose()
        End If

        If m_PenBorde.Width > 0 Then
            Dim rect As Rectangle = ClientRectangle
            ' The border pen is centred on its path, so the rectangle is pulled in by about half
            ' the pen width to keep the stroke inside. Pen width 3 gives -(4)\2 = -2; width 2
            ' gives -(3)\2 = -1.
            Dim cuantoInflar As Integer = -CInt(zPenBorde.Width + 1) \ 2
            rect.Inflate(cuantoInflar, cuantoInflar)
            e.Graphics.DrawRectangle(m_PenBorde, rect)
        End If

        ' A red dotted frame marks click selection. Otherwise a gray dotted frame marks hover,
        ' hidden while the panel is being dragged, or a forced gray selection, which shows even
        ' during a drag.
        If m_SeleccionClick Then
            Dim pen As System.Drawing.Pen = New Pen(Color.Red, 2)
            pen.Alignment = PenAlignment.Inset
            pen.LineJoin = LineJoin.Bevel
            pen.StartCap = LineCap.Round
            pen.DashStyle = DashStyle.Dot
            e.Graphics.DrawRectangle(pen, Me.ClientRectangle)
            pen.Dispose()
        Else
            If (m_Seleccion Or SeleccionGris) AndAlso (m_Moviendo = False Or SeleccionGris) Then
                Dim pen As System.Drawing.Pen = New Pen(Color.Gray, 2)
                pen.Alignment = PenAlignment.Inset
                pen.LineJoin = LineJoin.Bevel
                pen.StartCap = LineCap.Round
                pen.DashStyle = DashStyle.Dot
                e.Graphics.DrawRectangle(pen, Me.ClientRectangle)
                pen.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' revalida la ventana
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnInvalidated(ByVal e As System.Windows.Forms.InvalidateEventArgs)
        MyBase.OnInvalidated(e)
        ' Each invalidation of a barcode panel renders a new barcode image; the old image is
        ' released only after the Picture holds the new one.
        If m_CtrlCodBarras IsNot Nothing Then
            Dim gr As Graphics = Picture.CreateGraphics
            Dim anterior As Image = Picture.Image
            Picture.Image = m_CtrlCodBarras.Barcode(gr)
            gr.Dispose()
            If anterior IsNot Nothing Then anterior.Dispose()
        End If
    End Sub
    Sub zDeshabilitarContextMenu()
        ' Before OnLoad there is no menu yet, so clearing the flag stops OnLoad from building one.
        If ContextMenuStrip Is Nothing Then
            m_MostrarContextMenu = False
            Exit Sub
        End If
        ContextMenuStrip.Items.Clear()
        ContextMenuStrip = Nothing
        Picture.ContextMenuStrip = Nothing
    End Sub
    ''' <summary>
    ''' Dispatches on the item names given in OnLoad; both sides are upper-cased, so the comparison
    ''' matches.
    ''' </summary>
    Private Sub AccionMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        Select Case e.ClickedItem.Name
            Case "supr".ToUpper
                AutoEliminacion()
                Exit Sub
            Case "prop".ToUpper
                OnMostrarPropiedades()
                Exit Sub
            Case "frente".ToUpper
                BringToFront()
                Exit Sub
            Case "fondo".ToUpper
                SendToBack()
                Exit Sub
            Case Else
        End Select

    End Sub
    Private Sub AutoEliminacion()
        ContextMenuStrip.Hide()
        ' Removal needs confirmation, with the second button as the default answer.
        If zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(6799).ToUpper, _
               MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes Then
            If Picture IsNot Nothing Then Picture.Dispose()
            RemoveHandler ContextMenuStrip.ItemClicked, AddressOf AccionMenu

            ' Text panels with a condition code also delete its rows from the conditions dataset,
            ' which requires EstablecerFrmCondiciones to have supplied the form.
            If zTipoDeControl = zModImpresionDeclaracions.TipoElemento.TEXTO AndAlso m_CodCondiciones > 0 Then
                Dim fillas As DataRow() = m_FrmCondiciones.DsDisenyoCondiciones.Operacion.Select(String.Format("Codigo = {0}", zCodCondiciones))
                For i As Integer = 0 To fillas.Length - 1
                    fillas(i).Delete()
                Next
            End If
            ' Disposing the control takes it off its parent, ending the element.
            Dispose()
        End If
    End Sub

    Protected Overridable Sub OnMostrarPropiedades()
        ' Barcodes are edited in the external barcode form, which must be set through
        ' FormDePropiedadesCodBarras; on OK its properties are pushed into the barcode control and
        ' the image is rendered again, with sizes recomputed first for the special
        ' associated-field key.
        If m_tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
            If mFormDePropiedadesCodBarras IsNot Nothing Then
                If Me.mFormDePropiedadesCodBarras.Seleccionar(Me) = Windows.Forms.DialogResult.OK Then
                    zCodBarras.ActualizarControlDesdePropiedades(m_CtrlCodBarras, Me)
                    If zKeyCampoAsociado = "#VeriFactu" Then EstablecerTamanyos()
                    Dim gr As Graphics = Picture.CreateGraphics
                    Picture.Image = m_CtrlCodBarras.Barcode(gr)
                    gr.Dispose()
                End If

            End If
        Else
            If m_tipo = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
                OpenFileDialog1.CheckFileExists = True
                OpenFileDialog1.InitialDirectory = zClsAplicacion.Rutas.Imagenes
                ' The dialog opens in the folder of the current image, with its relative path made
                ' absolute; if that path cannot be resolved it falls back to the application's
                ' images folder.
                If m_FicheroImagen <> "" Then
                    Try
                        Dim fi As New FileInfo(zClsGraf.RutaGrafico_Desrelativiza(m_FicheroImagen))
                        OpenFileDialog1.InitialDirectory = fi.DirectoryName
                        OpenFileDialog1.FileName = fi.Name
                    Catch ex As Exception
                        OpenFileDialog1.InitialDirectory = zClsAplicacion.Rutas.Imagenes
                    End Try
                End If
                OpenFileDialog1.Title = Traducs.Traducs.Traduc(7249)
                OpenFileDialog1.Filter = String.Format("{0} JPEG (*.jpg,*.jpeg)|*.jpg;*.jpeg|{1} (*.bmp)|*.bmp|{2} (*.Ico)|*.ico|{3}(*.jpg,*.jpeg,*.bmp,*.Ico)|*.ico;*.bmp;*.jpeg;*.jpg",
                    Traducs.Traducs.Traduc(2014),
                    Traducs.Traducs.Traduc(11292),
                    Traducs.Traducs.Traduc(11293),
                    Traducs.Traducs.Traduc(11294))
                ' Index 4 selects the fourth filter entry, the one that accepts all four image
                ' extensions.
                OpenFileDialog1.FilterIndex = 4
                OpenFileDialog1.RestoreDirectory = True
                OpenFileDialog1.Multiselect = False
                If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Assigning through the property loads the chosen file and stores its path in
                    ' relative form.
                    zNombreFicheroImagen = OpenFileDialog1.FileName
                End If
            Else
                ' Other element types are edited in the general properties form, which receives
                ' this panel and the conditions form.
                Using frmPropiedades As New FormPropiedadesPanelResize()
                    frmPropiedades.PaneldeEdicion = Me
                    frmPropiedades.FrmCondiciones = m_FrmCondiciones
                    frmPropiedades.ShowDialog()
                End Using
            End If
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        If Not m_ModoEdicion Then Exit Sub

        m_Moviendo = False
        ' Only a single left click starts a drag; the click point is stored so later moves keep
        ' the pointer's offset inside the panel.
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            m_AntiguoColor = BackColor
            m_PuntodeClick = e.Location
            m_BordeSeleccion = BordeSeleccionado(e.Location)
            ' For lines the long edge works as a move handle: the right edge of a vertical line or
            ' the bottom edge of a horizontal one starts a move, not a resize. A guide line
            ' grabbed anywhere else starts nothing.
            If m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA Or m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then
                If m_Orientacion = enumOrientacion.VERTICAL Then
                    If m_BordeSeleccion = Lineas.Derecha Then
                        Cursor = Cursors.SizeWE
                        m_Moviendo = True
                        Exit Sub
                    End If
                Else
                    If m_BordeSeleccion = Lineas.Abajo Then
                        Cursor = Cursors.SizeNS
                        m_Moviendo = True
                        Exit Sub
                    End If
                End If
                If m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then Exit Sub
            End If
            ' For other elements the bottom or right edge starts a resize and the interior starts
            ' a move.
            Select Case m_BordeSeleccion
                Case Lineas.Abajo
                    Cursor = Cursors.HSplit
                    m_CambiandoTamanyo = True
                Case Lineas.Derecha
                    Cursor = Cursors.VSplit
                    m_CambiandoTamanyo = True
                Case Lineas.Ninguna
                    Cursor = Cursors.SizeAll
                    m_Moviendo = True
            End Select
        End If
    End Sub
    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)
        If Not m_ModoEdicion Then Exit Sub
        If m_Moviendo Then
            ' zBordes already equals the bounds updated by OnMouseMove, so only the pointer's
            ' remaining offset from the click point is added before clamping inside the parent.
            Dim movimiento As New Point(zBordes.Left + e.X - m_PuntodeClick.X, _
                                      zBordes.Top + e.Y - m_PuntodeClick.Y)
            If movimiento.Y + Height > Parent.Size.Height Then movimiento.Y = Parent.Size.Height - Height
            If movimiento.Y < 0 Then movimiento.Y = 0
            If movimiento.X + Width > Parent.Size.Width Then movimiento.X = Parent.Size.Width - Width
            If movimiento.X < 0 Then movimiento.X = 0
            Dim rectancle As New Rectangle(movimiento, Size)
            ' The final rectangle goes through zBordes so the full parent and minimum-size rules
            ' apply once more.
            zBordes = rectancle
        End If
        m_CambiandoTamanyo = False
        m_Moviendo = False
        m_BordeSeleccion = Lineas.Ninguna
        BackColor = m_AntiguoColor
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Not m_ModoEdicion Then Exit Sub
        ' While resizing, the new height or width is the pointer position inside the panel, kept
        ' at or above the minimum, with the Picture 2 pixels smaller. Positions past the parent's
        ' edge are ignored and leave the size unchanged.
        If m_CambiandoTamanyo Then
            Dim Borde As Lineas = m_BordeSeleccion
            Select Case Borde
                Case Lineas.Abajo
                    Dim minAltura As Integer = m_minSize.Height
                    If e.Y + Location.Y > Parent.Bounds.Height Then Exit Sub
                    If e.Y > minAltura Then
                        Height = e.Y
                        Picture.Height = e.Y - 2
                    Else
                        Height = minAltura
                        Picture.Height = minAltura - 2
                    End If
                Case Lineas.Derecha
                    If e.X + Location.X > Parent.Bounds.Width Then Exit Sub
                    Dim minAnchura As Integer = m_minSize.Width
                    If e.X > minAnchura Then
                        Width = e.X
                        Picture.Width = e.X - 2
                    Else
                        Width = minAnchura
                        Picture.Width = minAnchura - 2
                    End If
            End Select
            Refresh()
            RaiseEvent PanelCambioTamanyo(Size)
            Exit Sub
        End If

        If m_Moviendo Then
            BackColor = Color.DarkGray
            Dim movimiento As Point
            ' Guide lines are held to one axis: horizontal ones move only up and down, vertical
            ' ones only sideways.
            If m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then
                If Orientacion = enumOrientacion.HORIZONTAL Then
                    movimiento = New Point(zBordes.Left, _
                                      zBordes.Top + e.Y - m_PuntodeClick.Y)
                Else
                    movimiento = New Point(zBordes.Left + e.X - m_PuntodeClick.X, _
                                      zBordes.Top)
                End If
            Else
                ' Example: Left 100, Top 50, click point (10,3), pointer at (25,8) gives a new
                ' location of (115,55) before clamping to the parent.
                movimiento = New Point(zBordes.Left + e.X - m_PuntodeClick.X, _
                                      zBordes.Top + e.Y - m_PuntodeClick.Y)
            End If
            If movimiento.Y + Height > Parent.Size.Height Then movimiento.Y = Parent.Size.Height - Height
            If movimiento.Y < 0 Then movimiento.Y = 0
            If movimiento.X + Width > Parent.Size.Width Then movimiento.X = Parent.Size.Width - Width
            If movimiento.X < 0 Then movimiento.X = 0
            ' The offset is taken after clamping, so the event reports the distance actually
            ' moved.
            Dim Incremento As New Size(Point.Subtract(movimiento, New Size(Location)))
            Location = movimiento
            RaiseEvent PanelMoviendo(Me.Location, Incremento)
            Exit Sub
        End If
        ' With no drag in progress, the cursor only shows what a press at this point would do,
        ' using the same edge rules as OnMouseDown.
        Dim borde1 As Lineas = BordeSeleccionado(e.Location)
        If m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA Or m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then
            If m_Orientacion = enumOrientacion.VERTICAL Then
                If borde1 = Lineas.Derecha Then
                    Cursor = Cursors.SizeWE
                    Exit Sub
                End If
            Else
                If borde1 = Lineas.Abajo Then
                    Cursor = Cursors.SizeNS
                    Exit Sub
                End If
            End If
        End If
        Select Case borde1
            Case Lineas.Abajo
                Cursor = Cursors.HSplit
            Case Lineas.Derecha
                Cursor = Cursors.VSplit
            Case Lineas.Ninguna
                Cursor = Cursors.SizeAll
        End Select
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        If Not m_ModoEdicion Then Exit Sub
        ' Hover turns on the gray highlight drawn in OnPaint.
        m_Seleccion = True
        Refresh()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        If Not m_ModoEdicion Then Exit Sub
        m_Seleccion = False
        Refresh()
    End Sub

    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)
        If Not m_ModoEdicion Then Exit Sub
        ' A single left click tells the host which panel was chosen; the host then decides whether
        ' to set SeleccionClick.
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            RaiseEvent PanelSeleccionClick(Me)
        End If
    End Sub

    ''' <summary>
    ''' The Picture's mouse events are passed to the panel's own handlers so that image and barcode
    ''' panels can be selected, moved and resized through the picture; the coordinates are the
    ''' picture's own.
    ''' </summary>
    Private Sub _MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture.MouseClick
        OnMouseClick(e)
    End Sub

    Private Sub _MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture.MouseLeave
        OnMouseLeave(e)
    End Sub
    Private Sub _MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture.MouseEnter
        OnMouseEnter(e)
    End Sub
    Private Sub _MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture.MouseMove
        OnMouseMove(e)
    End Sub

    Private Sub _Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture.MouseUp
        OnMouseUp(e)
    End Sub

    Private Sub _MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture.MouseDown
        OnMouseDown(e)
    End Sub

    ''' <summary>
    ''' Minimum size by type. Single-line text uses its measured size plus room for the border:
    ''' measured 40.3 x 13.8 with pen width 1 gives (41+4, 14+2) = (45,16). Lines use 10x1 or 1x10
    ''' by orientation, and other types 5x5 plus the border room. The current size is then grown to
    ''' the minimum but never shrunk.
    ''' </summary>
    Private Sub EstablecerTamanyos()
        If m_TipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine AndAlso m_tipo = zModImpresionDeclaracions.TipoElemento.TEXTO Then
            Dim gr As Graphics = CreateGraphics()
            Dim sf As New StringFormat()
            sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
            sf.Trimming = StringTrimming.None
            ' The large layout width keeps the measurement on one line, matching the no-wrap
            ' drawing in OnPaint.
            Dim si As SizeF = gr.MeasureString(m_Texto, Font, 10000, sf)
            gr.Dispose()
            m_minSize = New Size(CInt(Math.Ceiling(si.Width)), CInt(Math.Ceiling(si.Height))) + New Size(CInt(2 * m_PenBorde.Width + 2), CInt(2 * m_PenBorde.Width))
        ElseIf m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA Or m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA_GUIA Then
            If m_Orientacion = enumOrientacion.HORIZONTAL Then
                m_minSize = New Size(10, 1)
            Else
                m_minSize = New Size(1, 10)
            End If
        ElseIf m_tipo = zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS AndAlso zKeyCampoAsociado = "#VeriFactu" Then
            m_minSize = New Size(zModImpresionDeclaracions.VerifactuComponenteMinSize.Width, zModImpresionDeclaracions.VerifactuComponenteMinSize.Height)
        Else
            m_minSize = New Size(5, 5) + New Size(CInt(2 * m_PenBorde.Width + 2), CInt(2 * m_PenBorde.Width))
        End If

        If Size.Width < m_minSize.Width Then Size = New Size(m_minSize.Width, Size.Height)
        If Size.Height < m_minSize.Height Then Size = New Size(Width, m_minSize.Height)
    End Sub

    Property zBordes() As Rectangle Implements zIImpresionElementos.zBordes
        Get
            Return Bounds
        End Get
        Set(ByVal value As Rectangle)
            If Parent IsNot Nothing Then
                ' A rectangle larger than the parent is cut to the parent size minus 1, then moved
                ' so it lies inside the parent.
                If Parent.Height < value.Height Then value.Height = Parent.Height - 1
                If Parent.Width < value.Width Then value.Width = Parent.Width - 1
                If value.Y + value.Height > Parent.Size.Height Then value.Y = Parent.Size.Height - value.Height
                If value.Y < 0 Then value.Y = 0
                If value.X + value.Width > Parent.Size.Width Then value.X = Parent.Size.Width - value.Width
                If value.X < 0 Then
                    value.X = 0
                    If Parent.Size.Width - 1 < value.Width Then
                        value.Width = Parent.Size.Width - 1
                    End If
                End If
            End If

            ' A width below the minimum switches the orientation to vertical first. That setter
            ' recomputes m_minSize, so the width is then set to the new vertical minimum.
            If value.Width < m_minSize.Width Then
                Orientacion = enumOrientacion.VERTICAL
                value.Width = m_minSize.Width
            End If
            ' The minimum size is applied after the parent limits, so it wins when the two
            ' conflict.
            If value.Height < m_minSize.Height Then value.Height = m_minSize.Height

            ' A plain line takes its orientation from its shape: 100x1 becomes horizontal, 1x100
            ' vertical.
            If m_tipo = zModImpresionDeclaracions.TipoElemento.LINEA Then
                If value.Width > value.Height Then
                    Orientacion = enumOrientacion.HORIZONTAL
                Else
                    Orientacion = enumOrientacion.VERTICAL
                End If
            End If
            Bounds = value
            ' The Picture is kept 2 pixels smaller than the panel in each direction.
            Picture.Size = New Size(Bounds.Width - 2, Bounds.Height - 2)
            Refresh()
        End Set
    End Property

    Property zColorFondo() As System.Drawing.Color Implements zIImpresionElementos.zColorFondo
        Get
            Return BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            BackColor = value
            ' The saved color is updated too, so the color restored at mouse-up is the new
            ' background.
            m_AntiguoColor = value
        End Set
    End Property

    Property zColorFuente() As System.Drawing.Color Implements zIImpresionElementos.zColorFuente
        Get
            Return ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            ForeColor = value
        End Set
    End Property

    Property zFuente() As System.Drawing.Font Implements zIImpresionElementos.zFuente
        Get
            Return Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            Me.Font = value
            ' Barcode sizes do not depend on the font, so only other types recompute their
            ' minimum.
            If m_tipo <> zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then EstablecerTamanyos()
        End Set
    End Property

    Property zTexto() As String Implements zIImpresionElementos.zTexto
        Get
            Return m_Texto
        End Get
        Set(ByVal value As String)
            ' Assigning the same text does nothing. For non-barcode panels the minimum is
            ' recomputed, and the first text assigned resizes the panel to exactly that minimum.
            If m_Texto <> value Then
                m_Texto = value
                If m_tipo <> zModImpresionDeclaracions.TipoElemento.CODIGO_BARRAS Then
                    EstablecerTamanyos()
                    If primerTexto Then Size = m_minSize
                    primerTexto = False
                    Refresh()
                End If
            End If
        End Set
    End Property

    Property zPenBorde() As Pen Implements zIImpresionElementos.zPenBorde
        Get
            Return m_PenBorde
        End Get
        Set(ByVal value As Pen)
            m_PenBorde = value
            ' The pen is forced to centre alignment, which the half-width inset in OnPaint relies
            ' on; text panels recompute their minimum because it includes the border width.
            m_PenBorde.Alignment = PenAlignment.Center
            If m_tipo = zModImpresionDeclaracions.TipoElemento.TEXTO Then
                EstablecerTamanyos()
            End If
        End Set
    End Property

    Property zNombreFicheroImagen() As String Implements zIImpresionElementos.zNombreFicheroImagen
        Get
            Return m_FicheroImagen
        End Get
        Set(ByVal value As String)
            Try
                ' The previous image is released before loading. If the new file gives no image or
                ' the load throws, the Picture is left empty and the stored path stays unchanged.
                Dim anterior As Image = Picture.Image
                Picture.Image = Nothing
                If anterior IsNot Nothing Then anterior.Dispose()
                Picture.Image = zClsGraf.bCargarImagenBmp(value)
                If Picture.Image Is Nothing Then Exit Property
                Picture.Enabled = True
                Picture.Show()
            Catch ex As Exception
                Exit Property
            End Try
            ' The path is stored relative only after a successful load.
            m_FicheroImagen = zClsGraf.RutaGrafico_Relativiza(value)
        End Set
    End Property

    Property zTipoDeControl() As zModImpresionDeclaracions.TipoElemento Implements zIImpresionElementos.zTipoDeControl
        Get
            Return m_tipo
        End Get
        Set(ByVal value As zModImpresionDeclaracions.TipoElemento)
            m_tipo = value
        End Set
    End Property

    Property zAlineacionTexto() As zModImpresionDeclaracions.enumAlineacionTexto Implements zIImpresionElementos.zAlineacionTexto
        Get
            Return m_AlineacionTexto
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumAlineacionTexto)
            If m_AlineacionTexto <> value Then
                m_AlineacionTexto = value
                Refresh()
            End If
        End Set
    End Property

    Property zCodSeccion() As Integer Implements zIImpresionElementos.zCodSeccion
        Get
            Return m_Seccion
        End Get
        Set(ByVal value As Integer)
            m_Seccion = value
        End Set
    End Property

    ''' <summary>
    ''' The associated-field properties share one detached row, created on first write from a
    ''' temporary table. Getters return Nothing, or Nada for conditions, when there is no row.
    ''' </summary>
    Property zKeyCampoAsociado() As String Implements zIImpresionElementos.zKeyCampoAsociado
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.KeyCampo
        End Get
        Set(ByVal value As String)
            ' A Nothing key is ignored; an empty key is still stored.
            If value Is Nothing Then Exit Property
            If m_CampoAsociado Is Nothing And value IsNot Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.KeyCampo = value
        End Set
    End Property

    Property zKeyTablaAsociada() As String Implements zIImpresionElementos.zKeyTablaAsociada
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.KeyTabla
        End Get
        Set(ByVal value As String)
            If value Is Nothing Then Exit Property
            If m_CampoAsociado Is Nothing And value IsNot Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.KeyTabla = value
        End Set
    End Property

    Property zFormatoTextoAsociado() As String Implements zIImpresionElementos.zFormatoTextoAsociado
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.StrFormato
        End Get
        Set(ByVal value As String)
            ' Empty or Nothing format strings are ignored, leaving the current value unchanged.
            If String.IsNullOrEmpty(value) Then Exit Property
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.StrFormato = value
        End Set
    End Property

    Property zCondicion1() As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion1
        Get
            If m_CampoAsociado Is Nothing Then Return zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            Return CType(m_CampoAsociado.Condicion1, zModImpresionDeclaracions.enumCondicionesCamposAsociados)
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            ' Condition setters always store the value, creating the row if needed, so assigning
            ' Nada also creates it.
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Condicion1 = value
        End Set
    End Property

    Property zCondicion2() As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion2
        Get
            If m_CampoAsociado Is Nothing Then Return zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            Return CType(m_CampoAsociado.Condicion2, zModImpresionDeclaracions.enumCondicionesCamposAsociados)
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Condicion2 = value
        End Set
    End Property

    Property zCondicion3() As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion3
        Get
            If m_CampoAsociado Is Nothing Then Return zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
            Return CType(m_CampoAsociado.Condicion3, zModImpresionDeclaracions.enumCondicionesCamposAsociados)
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Condicion3 = value
        End Set
    End Property

    Property zResultado1() As String Implements zIImpresionElementos.zResultado1
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.Resultado1
        End Get
        Set(ByVal value As String)
            ' Empty result strings are ignored, so an existing result cannot be cleared through
            ' this setter.
            If String.IsNullOrEmpty(value) Then Exit Property
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Resultado1 = value
        End Set
    End Property

    Property zResultado2() As String Implements zIImpresionElementos.zResultado2
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.Resultado2
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then Exit Property
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Resultado2 = value
        End Set
    End Property

    Property zResultado3() As String Implements zIImpresionElementos.zResultado3
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.Resultado3
        End Get
        Set(ByVal value As String)
            If String.IsNullOrEmpty(value) Then Exit Property
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.Resultado3 = value
        End Set
    End Property

    Property zCodCondiciones() As Integer Implements zIImpresionElementos.zCodCondiciones
        Get
            Return m_CodCondiciones
        End Get
        Set(ByVal value As Integer)
            m_CodCondiciones = value
        End Set
    End Property

    Property zNombreCampoAsociado() As String Implements zIImpresionElementos.zNombreCampoAsociado
        Get
            If m_CampoAsociado Is Nothing Then Return Nothing
            Return m_CampoAsociado.NombreCampoAsociado
        End Get
        Set(ByVal value As String)
            ' Empty names are ignored, like the format and result setters.
            If String.IsNullOrEmpty(value) Then Exit Property
            If m_CampoAsociado Is Nothing Then
                Dim dtCampoAsociado As New zDsConfiguracionDisenyo.CamposAsociadosDataTable
                m_CampoAsociado = dtCampoAsociado.NewCamposAsociadosRow
                dtCampoAsociado.Dispose()
            End If
            m_CampoAsociado.NombreCampoAsociado = value
        End Set

    End Property

    Property zCodBarras() As PropiedadesCodBarras Implements zIImpresionElementos.zCodBarras
        Get
            Return m_CodBarras
        End Get
        Set(ByVal value As PropiedadesCodBarras)
            m_CodBarras = value

            ' Nothing releases the barcode control; a value creates the control when missing,
            ' pushes the properties into it and repaints, and that repaint renders a new barcode
            ' image through OnInvalidated.
            If value Is Nothing Then
                If m_CtrlCodBarras IsNot Nothing Then m_CtrlCodBarras.Dispose()
                m_CtrlCodBarras = Nothing
            Else
                If m_CtrlCodBarras Is Nothing Then
                    m_CtrlCodBarras = New AbcnetDualLib.AbcnetDual
                    m_CtrlCodBarras.SerialNo = "ABCNET_SERIAL_PLACEHOLDER"
                End If
                m_CodBarras.ActualizarControlDesdePropiedades(m_CtrlCodBarras, Me)
                Refresh()
            End If
        End Set
    End Property

    Property zTipoMultiline() As zModImpresionDeclaracions.enumTipoMultiline Implements zIImpresionElementos.zTipoMultiline 'informa si el componente permite varias lineas o no
        Get
            Return m_TipoMultiline
        End Get
        Set(ByVal value As zModImpresionDeclaracions.enumTipoMultiline)
            ' Multiline mode decides whether text panels measure their minimum as a single line.
            m_TipoMultiline = value
            EstablecerTamanyos()
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Opens the type-specific properties editor and returns the result held by the barcode
    ''' properties form.
    ''' </summary>
    Function MostrarPropiedades() As DialogResult
        OnMostrarPropiedades()
        Return mFormDePropiedadesCodBarras.DialogResult
    End Function

    Enum enumOrientacion
        HORIZONTAL
        VERTICAL
    End Enum
    ''' <summary>
    ''' Which edge, if any, is under the pointer, as reported by BordeSeleccionado.
    ''' </summary>
    Enum Lineas
        Abajo
        Derecha
        Ninguna
    End Enum
End Class
