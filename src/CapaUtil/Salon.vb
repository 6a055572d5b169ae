' Implements a WinForms dining-room designer and viewer control that hosts tables (Taula), stools
' (Taburete) and decorative PanelResize objects over a configurable floor background. In edit
' mode, clicking a hosted control selects it, and the next click on an empty spot of the salon
' moves it there. In view mode, clicks on tables and stools just raise MesaSeleccionada.
' Background changes are stored in fields and only rendered through zReestableceFondo once the
' first background paint has happened. The shared CargarSalon reads a saved design dataset, builds
' every control first, and then resets and fills the salon in an order that the insert hooks
' depend on.
Imports System.ComponentModel

Public Class Salon
    Inherits UserControl


    'La enumeración no debe superar el valor 2, ya que no esta considerado
    'en el codigo el movimiento de taburetes.
    Enum EnumElementosSalon As Short
        ''' <summary>
        ''' CargarSalon builds a Taula only for type 0 and turns every other stored type into a
        ''' Taburete.
        ''' </summary>
        Mesa = 0
        Taburete = 1
    End Enum

    ''' <summary>
    ''' Ninguno means no built-in texture; Tile25 and TileBumb map to the embedded images suelo44
    ''' and suelo13 (see getImgRecurso).
    ''' </summary>
    Enum EnumRecursosFondoSalon As Short
        Ninguno
        Tile25
        TileBumb
    End Enum

    ''' <summary>
    ''' Raised from SeleccionarControl in edit mode and from SeleccionarElemento in view mode;
    ''' sender is the clicked control itself.
    ''' </summary>
    Public Event MesaSeleccionada(ByVal NumeroMesa As Integer, ByVal NumeroSalon As Integer, ByVal Ocupado As Boolean, ByVal sender As Control)
    ''' <summary>
    ''' Raised with Nothing whenever the selection is cleared through zControlSeleccionado, so
    ''' listeners also hear about deselection.
    ''' </summary>
    Public Event PanelSeleccionado(ByVal PanelR As PanelResize)

    ''' <summary>
    ''' Defaults use alpha 210, so the state colors are semi-transparent; they are reapplied by
    ''' zInicializarSalon and copied to each element as it is added in view mode.
    ''' </summary>
    Public Shared ReadOnly shColorOcupadaDefecto As Color = Color.FromArgb(210, 240, 240, 240)
    Public Shared ReadOnly shColorComprobanteDefecto As Color = Color.FromArgb(210, 32, 79, 105)
    Public Shared ReadOnly shColorFacturadaDefecto As Color = Color.FromArgb(210, 167, 26, 18)

    ''' <summary>
    ''' Used as the BackColor alpha, so by default the tint over the background is fully
    ''' transparent.
    ''' </summary>
    Const IntensidadXDEfecto As Short = 0

    ''' <summary>
    ''' A detail of 1 or more keeps tiles at their natural size; only values below 1 shrink them in
    ''' zReestableceFondo.
    ''' </summary>
    Const DetalleTexturaXDefecto As Double = 1

    ''' <summary>
    ''' Holds either a PanelResize or a zIDisenyoSalonElemento; any other control type is refused by
    ''' the zControlSeleccionado setter.
    ''' </summary>
    Dim mControlSeleccionado As Control = Nothing

    'Aquí hay que recordar el nombre de la imagen de fondo para poder iniciarlo
    Dim mRutaImagenFondo As String = ""
    Dim mImagenFondo As Image = Nothing

    Dim mRecursoFondoSalon As EnumRecursosFondoSalon = EnumRecursosFondoSalon.Ninguno 'Recurso Imagen.
    Dim mImagenRecursoFondo As Image = Nothing 'Recurso Imagen.

    Dim mDetalleTextura As Double = DetalleTexturaXDefecto

    ''' <summary>
    ''' Only read when a control is added, so changing it afterwards does not rewire handlers that
    ''' are already attached to existing controls.
    ''' </summary>
    Dim mModoEdicion As Boolean = True 'cambia la forma de insertar/seleccionar control

    ''' <summary>
    ''' CargarSalon turns this off while inserting saved controls so that their stored coordinates
    ''' are kept.
    ''' </summary>
    Dim mPosicionAutomaticaAlInsertar As Boolean = True

    Dim mIntensidadColor As Short = IntensidadXDEfecto

    Dim mColorFacturada As Color = shColorFacturadaDefecto
    Dim mColorComprobante As Color = shColorComprobanteDefecto
    Dim mColorOcupada As Color = shColorOcupadaDefecto

    Dim mMostrarComensalesSentados As Boolean = False

    Dim mMostrarTiempoOcupacionMesa As Boolean = False

    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        ' The salon itself never takes focus; clicks go to the hosted controls or to OnMouseClick.
        Me.SetStyle(ControlStyles.Selectable, False)
        ' The field starts as Ninguno, so this assignment counts as a change and loads the suelo44
        ' texture; it is not drawn until the first background paint.
        zRecursoFondoSalon = EnumRecursosFondoSalon.Tile25

    End Sub

    Public ReadOnly Property zExisteElementoZero() As Boolean
        Get
            ' Scans direct children only; panels and other non-element controls are ignored.
            For Each control As Control In Me.Controls

                If TypeOf control Is zIDisenyoSalonElemento Then

                    Dim additionalmesa As zIDisenyoSalonElemento = control

                    ' Returns on the first element numbered 0, so an empty salon yields False.
                    If additionalmesa.zNumero = 0 Then Return True 'Está controlando si existe la mesa cero.

                End If
            Next
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Devuelve True cuando contiene alguna mesa o taburete.
    ''' </summary>
    Public ReadOnly Property zContieneElementos() As Boolean
        Get
            For Each Control As Control In Me.Controls
                If TypeOf Control Is zIDisenyoSalonElemento Then Return True
            Next
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Hidden from the designer; reads always give Nothing and writes are discarded, so the real
    ''' image can only be set through zRutaImagenFondo or zRecursoFondoSalon.
    ''' </summary>
    <Browsable(False)> _
    Public Shadows Property BackgroundImage() As Image
        Get
            Return Nothing
        End Get
        Set(value As Image)

        End Set
    End Property
    ''' <summary>
    ''' Returns the image actually painted, which is the scaled copy built by zReestableceFondo
    ''' rather than the source image.
    ''' </summary>
    Public Function ImagenFondo() As Image
        Return MyBase.BackgroundImage
    End Function
    Public Overrides Property BackgroundImageLayout() As System.Windows.Forms.ImageLayout
        Get
            Return MyBase.BackgroundImageLayout
        End Get
        Set(value As System.Windows.Forms.ImageLayout)
            MyBase.BackgroundImageLayout = value
            ' The layout decides between thumbnail scaling and resizing, so the background is
            ' rebuilt on every change.
            zReestableceFondo()
        End Set
    End Property

    <Category("MIRETO")> _
    Public ReadOnly Property zElementoSeleccionado() As zIDisenyoSalonElemento
        Get
            If mControlSeleccionado Is Nothing Then Return Nothing
            ' Returns Nothing when the selection is a PanelResize.
            Return If((TypeOf mControlSeleccionado Is zIDisenyoSalonElemento), _
                DirectCast(mControlSeleccionado, zIDisenyoSalonElemento), _
                Nothing)
        End Get
    End Property

    <Category("MIRETO")> _
    Public ReadOnly Property zPanelSeleccionado() As PanelResize
        Get
            If mControlSeleccionado Is Nothing Then Return Nothing
            Return If((TypeOf mControlSeleccionado Is PanelResize), _
                DirectCast(mControlSeleccionado, PanelResize), _
                Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Devuelve el control del salón actualmente seleccionado.
    ''' </summary>
    <Category("MIRETO")> _
    Public Property zControlSeleccionado() As Control
        Get
            Return mControlSeleccionado
        End Get
        Set(value As Control)

            ' Outside edit mode assignments are ignored entirely, including Nothing, so no
            ' deselection event fires.
            If mModoEdicion Then 'Sólo puedo seleccionar elementos en caso de que la propiedad Modo Edición sea True

                If mControlSeleccionado IsNot Nothing Then
                    If TypeOf mControlSeleccionado Is PanelResize Then
                        DirectCast(mControlSeleccionado, PanelResize).SeleccionClick = False
                    End If
                    If TypeOf mControlSeleccionado Is zIDisenyoSalonElemento Then
                        DirectCast(mControlSeleccionado, zIDisenyoSalonElemento).zSeleccion = False
                    End If
                End If
                ' The old selection is cleared before the new value is checked, so assigning an
                ' unsupported control type still leaves nothing selected.
                mControlSeleccionado = Nothing

                If value Is Nothing Then
                    RaiseEvent PanelSeleccionado(Nothing)
                Else
                    If TypeOf (value) Is PanelResize Then
                        DirectCast(value, PanelResize).SeleccionClick = True
                    ElseIf TypeOf (value) Is zIDisenyoSalonElemento Then
                        DirectCast(value, zIDisenyoSalonElemento).zSeleccion = True
                    Else
                        ' Leaves the property with the selection empty and raises no event.
                        Exit Property
                    End If
                    mControlSeleccionado = value
                End If

            End If


        End Set
    End Property

    'Ambas propiedades deben estar relacionadas.
    <Category("MIRETO")> _
    Public Property zRutaImagenFondo() As String
        Get
            Return mRutaImagenFondo
        End Get
        Set(value As String)
            ' An empty value only does work if a path image is loaded; the texture resource is
            ' kept.
            If String.IsNullOrEmpty(value) Then
                If mImagenFondo IsNot Nothing Then
                    mRutaImagenFondo = ""
                    mImagenFondo.Dispose()
                    mImagenFondo = Nothing
                    zReestableceFondo()
                End If
            Else
                Dim imagenAnterior As Image = mImagenFondo
                ' The old image is disposed only after the new one loads; the identity check
                ' covers a loader that returns the same instance.
                mImagenFondo = zClsGraf.bCargarImagen(value)
                If imagenAnterior IsNot Nothing AndAlso imagenAnterior IsNot mImagenFondo Then imagenAnterior.Dispose()
                ' Stored in relative form, which is what gets persisted, while the image itself
                ' comes from the path as given.
                mRutaImagenFondo = zClsGraf.RutaGrafico_Relativiza(value)
                ' A path image replaces any texture resource, so the enum is forced back to
                ' Ninguno without going through the zRecursoFondoSalon setter.
                If mImagenRecursoFondo IsNot Nothing Then
                    mImagenRecursoFondo.Dispose()
                    mImagenRecursoFondo = Nothing
                    mRecursoFondoSalon = EnumRecursosFondoSalon.Ninguno
                End If
                zReestableceFondo()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zRecursoFondoSalon() As EnumRecursosFondoSalon
        Get
            Return mRecursoFondoSalon
        End Get
        Set(value As EnumRecursosFondoSalon)
            ' Reassigning the same value does nothing, not even a background rebuild.
            If mRecursoFondoSalon <> value Then
                mRecursoFondoSalon = value
                Select Case value

                    Case EnumRecursosFondoSalon.Tile25
                        ' Picking a texture discards any path image, so the path and the resource
                        ' never both drive the background.
                        mImagenRecursoFondo = My.Resources.suelo44
                        If mImagenFondo IsNot Nothing Then
                            mRutaImagenFondo = ""
                            mImagenFondo.Dispose()
                            mImagenFondo = Nothing
                        End If
                    Case EnumRecursosFondoSalon.TileBumb
                        mImagenRecursoFondo = My.Resources.suelo13
                        If mImagenFondo IsNot Nothing Then
                            mRutaImagenFondo = ""
                            mImagenFondo.Dispose()
                            mImagenFondo = Nothing
                        End If
                    Case EnumRecursosFondoSalon.Ninguno
                        If mImagenRecursoFondo IsNot Nothing Then
                            mImagenRecursoFondo.Dispose()
                            mImagenRecursoFondo = Nothing
                            mRecursoFondoSalon = EnumRecursosFondoSalon.Ninguno
                        End If
                End Select
                zReestableceFondo()
            End If
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zDetalleTextura() As Double
        Get
            Return mDetalleTextura
        End Get
        Set(value As Double)
            mDetalleTextura = value
            ' Rebuilds immediately; values of 1 or more behave identically, see zReestableceFondo.
            zReestableceFondo()
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zModoEdicion() As Boolean
        Get
            Return mModoEdicion
        End Get
        Set(value As Boolean)
            mModoEdicion = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property PosicionAutomaticaAlInsertar() As Boolean
        Get
            Return mPosicionAutomaticaAlInsertar
        End Get
        Set(value As Boolean)
            mPosicionAutomaticaAlInsertar = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zIntensidadColor() As Short
        Get
            ' The intensity is stored only as the BackColor alpha, so assigning BackColor
            ' afterwards also changes it.
            Return Me.BackColor.A
        End Get
        Set(value As Short)

            If value = Me.BackColor.A Then Exit Property
            ' Color.FromArgb throws ArgumentException for an alpha outside 0–255, so the Short
            ' must stay in that range.
            Me.BackColor = Color.FromArgb(value, Me.BackColor)
            Me.Refresh()

        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorFacturada() As Color
        Get
            Return mColorFacturada
        End Get
        Set(value As Color)
            ' Only elements added afterwards in view mode receive this color; existing ones keep
            ' the value copied at insertion.
            mColorFacturada = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorComprobante() As Color
        Get
            Return mColorComprobante
        End Get
        Set(value As Color)
            mColorComprobante = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property zColorOcupada() As Color
        Get
            Return mColorOcupada
        End Get
        Set(value As Color)
            mColorOcupada = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property MostrarComensalesSentados() As Boolean
        Get
            Return mMostrarComensalesSentados
        End Get
        Set(value As Boolean)
            ' Copied to elements in OnControlAdded, so it must be set before the elements are
            ' added.
            mMostrarComensalesSentados = value
        End Set
    End Property

    <Category("MIRETO")> _
    Public Property MostrarTiempoOcupacionMesa() As Boolean
        Get
            Return mMostrarTiempoOcupacionMesa
        End Get
        Set(value As Boolean)
            mMostrarTiempoOcupacionMesa = value
        End Set
    End Property

    ''' <summary>
    ''' Stays False until the first OnPaintBackground; until then zReestableceFondo returns without
    ''' doing anything, so settings applied during construction or loading are only rendered once.
    ''' </summary>
    Dim mPuedoReestablecerFondo As Boolean

    ''' <summary>
    ''' Replaces the base background image and disposes the previous one unless it is one of the two
    ''' source images held in fields, because those must outlive the scaled copies made from them.
    ''' </summary>
    Private Sub AsignarFondoBase(ByVal nuevo As Image)
        Dim anterior As Image = MyBase.BackgroundImage
        MyBase.BackgroundImage = nuevo
        If anterior IsNot Nothing AndAlso anterior IsNot nuevo AndAlso anterior IsNot mImagenFondo AndAlso anterior IsNot mImagenRecursoFondo Then
            anterior.Dispose()
        End If
    End Sub

    Private Sub zReestableceFondo()

        If mPuedoReestablecerFondo Then


            Dim fondo As Image
            ' The path image takes priority over the texture resource; with neither present the
            ' base image is cleared.
            If mImagenFondo IsNot Nothing Then
                fondo = mImagenFondo
            ElseIf mImagenRecursoFondo IsNot Nothing Then
                fondo = mImagenRecursoFondo
            Else
                AsignarFondoBase(Nothing)
                Exit Sub
            End If
            Dim w, h As Integer
            ' Example: a 200×200 tile with detail 0.5 in Tile layout becomes a 100×100 thumbnail,
            ' capped at the control's width and height.
            If BackgroundImageLayout = Windows.Forms.ImageLayout.Tile AndAlso mDetalleTextura < 1 Then
                w = CInt(fondo.Width * mDetalleTextura)
                h = CInt(fondo.Height * mDetalleTextura)
                If w > Me.Size.Width Then w = Me.Size.Width
                If h > Me.Size.Height Then h = Me.Size.Height
                AsignarFondoBase(fondo.GetThumbnailImage(w, h, Nothing, IntPtr.Zero))
            Else
                w = fondo.Width
                h = fondo.Height
                If w > Me.Size.Width Then w = Me.Size.Width
                If h > Me.Size.Height Then h = Me.Size.Height
                AsignarFondoBase(ClsFotografia.RedimensionarImagen(fondo, w, h))
            End If

        End If


    End Sub

    ''' <summary>
    ''' Stateless lookup of the same textures used by zRecursoFondoSalon; Ninguno and any unknown
    ''' value give Nothing.
    ''' </summary>
    Public Shared Function getImgRecurso(recurso As EnumRecursosFondoSalon) As Image
        getImgRecurso = Nothing
        Select Case recurso
            Case EnumRecursosFondoSalon.Tile25
                getImgRecurso = My.Resources.suelo44
            Case EnumRecursosFondoSalon.TileBumb
                getImgRecurso = My.Resources.suelo13
        End Select
    End Function

    '-------------------------------------------------------------------------------------------------
    'Calcula el punto en el que debe dejar el control en la posición en la que se ha pinchado 
    '-------------------------------------------------------------------------------------------------
    'p.-punto actual de click
    'tam.-tamaño del control
    '-------------------------------------------------------------------------------------------------
    Protected Function CalcularPuntoDestino(ByVal puntoClickado As Point, ByVal sz As Size) As Point
        ' Centers the control on the click and then clamps it inside the salon; the halves are
        ' Doubles that VB rounds to even, so a width of 81 gives an offset of 40. Example: click
        ' (480,30), size 80×40, salon width 500 gives (440,10), then x is clamped to 420.
        Dim p As Point = Point.Subtract(puntoClickado, New Size(sz.Width / 2, sz.Height / 2))
        If p.X < 0 Then p.X = 0
        If p.Y < 0 Then p.Y = 0
        If p.X + sz.Width > Me.Width Then p.X = Me.Width - sz.Width
        If p.Y + sz.Height > Me.Height Then p.Y = Me.Height - sz.Height
        Return p
    End Function

    Protected Overrides Sub OnMouseClick(e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)

        ' A click that reaches the salon itself lands on empty floor, so the selected control is
        ' moved there and the selection ends; this completes the select-then-click move gesture.
        If mControlSeleccionado IsNot Nothing Then
            mControlSeleccionado.Location = CalcularPuntoDestino(e.Location, mControlSeleccionado.Size)
            Me.zControlSeleccionado = Nothing
        End If

    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlAdded(e)


        ' View mode: panels are made non-editable and elements get SeleccionarElemento, which only
        ' reports clicks and never selects.
        If Not mModoEdicion Then
            If TypeOf e.Control Is PanelResize Then
                DirectCast(e.Control, PanelResize).zModoEdicion = False

            ElseIf TypeOf (e.Control) Is zIDisenyoSalonElemento Then
                AddHandler e.Control.MouseClick, AddressOf SeleccionarElemento

                Dim elemento As zIDisenyoSalonElemento = e.Control

                ' The salon's current colors and display flags are copied once here; this is why
                ' CargarSalon sets them before calling AddRange.
                elemento.zColorComprobante = Me.zColorComprobante
                elemento.zColorFacturada = Me.zColorFacturada
                elemento.zColorOcupada = Me.zColorOcupada
                elemento.zMostrarComensalesSentados = Me.mMostrarComensalesSentados
                elemento.zMostrarTiempoOcupacionMesa = Me.mMostrarTiempoOcupacionMesa

            End If

        Else

            ' Edit mode: tables and stools get their edit flag and SeleccionarControl, and panels
            ' also get PanelBorrado.
            If TypeOf e.Control Is Taula Then
                Dim mesa As Taula = e.Control
                mesa.ModoEdicion = mModoEdicion
                If mPosicionAutomaticaAlInsertar Then
                    ' Example: a 600×400 salon and zTamanyo 50 give a start point of (250,150), to
                    ' which a random offset of 0–100 on each axis is added so stacked inserts do
                    ' not overlap exactly.
                    Dim puntoCentral As Point = New Point(CInt(Me.Width / 2) - CInt(mesa.zTamanyo), CInt(Me.Height / 2) - CInt(mesa.zTamanyo))
                    Randomize()
                    mesa.Location = Point.Add(puntoCentral, New Size(Rnd() * 100, Rnd() * 100))
                End If
                AddHandler mesa.MouseClick, AddressOf SeleccionarControl
                '
            ElseIf TypeOf e.Control Is Taburete OrElse TypeOf e.Control Is PanelResize Then

                If mPosicionAutomaticaAlInsertar Then
                    ' The control's width is subtracted on both axes, so the placement is based on
                    ' a square footprint.
                    Dim puntoCentral As Point = New Point(CInt(Me.Width / 2) - e.Control.Width, CInt(Me.Height / 2) - e.Control.Width)
                    Randomize()
                    e.Control.Location = Point.Add(puntoCentral, New Size(Rnd() * 100, Rnd() * 100))
                End If
                AddHandler e.Control.MouseClick, AddressOf SeleccionarControl

                If TypeOf e.Control Is PanelResize Then
                    ' Disposing a panel clears the selection, so a deleted panel is not left
                    ' selected.
                    AddHandler e.Control.Disposed, AddressOf PanelBorrado
                Else
                    DirectCast(e.Control, Taburete).ModoEdicion = mModoEdicion
                End If
                '
            End If
        End If
    End Sub


    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)

        ' The first paint is the earliest point at which the size is real, so the background is
        ' built here once and rebuilt on later property changes.
        If Not mPuedoReestablecerFondo Then
            mPuedoReestablecerFondo = True
            zReestableceFondo()
        End If

        MyBase.OnPaintBackground(e)

        ' In Tile layout the BackColor is painted again over the tiled image, so its alpha
        ' (zIntensidadColor) acts as a tint; with alpha 0 the tiles show through unchanged.
        If (Not Me.BackColor = Color.Transparent AndAlso MyBase.BackgroundImage IsNot Nothing AndAlso Me.BackgroundImageLayout = ImageLayout.Tile) Then
            Dim bgBrush As New SolidBrush(Me.BackColor)
            e.Graphics.FillRectangle(bgBrush, e.ClipRectangle)
            bgBrush.Dispose()
        End If

    End Sub


    Protected Sub SeleccionarControl(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only single left clicks count; a double click does not toggle the selection twice.
        If e.Clicks = 1 And e.Button = Windows.Forms.MouseButtons.Left Then


            Dim seleccionaAnterior As Control = mControlSeleccionado
            ' Clearing through the property deselects the previous control visually and raises
            ' PanelSeleccionado(Nothing).
            Me.zControlSeleccionado = Nothing '(Tines que deseleccionar).

            ' Clicking the control that is already selected leaves it deselected, so the click
            ' toggles.
            If seleccionaAnterior Is Nothing OrElse Not Object.ReferenceEquals(seleccionaAnterior, Sender) Then

                ' Set directly on the field because the property has already cleared the
                ' selection, and a second pass through it would raise another deselection.
                mControlSeleccionado = Sender

                If TypeOf mControlSeleccionado Is zIDisenyoSalonElemento Then
                    zElementoSeleccionado.zSeleccion = True
                    RaiseEvent MesaSeleccionada(Me.zElementoSeleccionado().zNumero, Me.zElementoSeleccionado.zNumeroSalon, Me.zElementoSeleccionado.zOcupada, mControlSeleccionado)
                ElseIf TypeOf mControlSeleccionado Is PanelResize Then
                    zPanelSeleccionado.SeleccionClick = True
                    RaiseEvent PanelSeleccionado(zPanelSeleccionado)
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' View-mode handler; it changes no selection and only forwards the element's data.
    ''' </summary>
    Protected Sub SeleccionarElemento(ByVal MesaSel As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim miElemento As zIDisenyoSalonElemento = MesaSel
        Dim miNumSalon As Integer = miElemento.zNumeroSalon
        ' Stools always report salon 0, whatever number they store.
        If TypeOf miElemento Is Taburete Then
            miNumSalon = 0
        End If

        RaiseEvent MesaSeleccionada(miElemento.zNumero, miNumSalon, miElemento.zOcupada, MesaSel)

    End Sub
    Public Sub zBorrarElementoSeleccionado()

        ' Nothing happens unless something is selected and the user confirms; the dialog defaults
        ' to the second button.
        If (Not mControlSeleccionado Is Nothing AndAlso zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(6844), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes) Then
            ' Disposing a PanelResize fires PanelBorrado, which already clears the selection; the
            ' next line handles elements, which have no Disposed hook.
            mControlSeleccionado.Dispose()
            Me.zControlSeleccionado = Nothing
        End If
    End Sub

    Private Sub zInicializarSalon()

        ' Works on a copy because removing items while enumerating Controls would change the
        ' collection mid-loop.
        Dim elementos(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(elementos, 0)

        For Each elemento As Control In elementos
            ' Only design items are removed and disposed; any other child controls stay.
            If TypeOf elemento Is zIDisenyoSalonElemento OrElse TypeOf elemento Is PanelResize Then
                Me.Controls.Remove(elemento)
                elemento.Dispose()
            End If
        Next
        If mControlSeleccionado IsNot Nothing AndAlso mControlSeleccionado.IsDisposed Then mControlSeleccionado = Nothing

        ' The resource is cleared before the path, and an empty path only disposes an existing
        ' image, so both background sources end up empty.
        zRecursoFondoSalon = EnumRecursosFondoSalon.Ninguno
        zRutaImagenFondo = Nothing

        Me.BackColor = Color.Transparent
        ' BackColor is now Transparent with alpha 0, so this normally returns early in the setter.
        zIntensidadColor = IntensidadXDEfecto
        zDetalleTextura = DetalleTexturaXDefecto
        ' Color Grup
        mColorFacturada = shColorFacturadaDefecto
        mColorOcupada = shColorOcupadaDefecto
        mColorComprobante = shColorComprobanteDefecto

    End Sub


    Private Sub PanelBorrado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.zControlSeleccionado = Nothing
    End Sub

    Public Shared Function ObtenerDsDisenyoSalon(ByVal NumSalonACargar As Decimal) As DataSetDisenyoSalon
        Dim Ds As New DataSetDisenyoSalon
        ' The path is built from the design folder and the salon number with format "0", so salon
        ' 3 reads salon3.dis; a missing file yields Nothing.
        Dim ms As IO.MemoryStream = zClsAplicacion.RemoteFileSystem.FileToMemoryStream(String.Format("{0}\salon{1:0}.dis", zClsAplicacion.Rutas.Disenyos, NumSalonACargar))
        If ms Is Nothing Then Return Nothing
        Ds.ReadXml(ms)
        ms.Close()
        Return Ds
    End Function

    Public Shared Function CargarSalon(ByVal NumSalonACargar As Decimal, ByVal ctrlSalon As Salon, ByVal ListaMesas As List(Of Taula), ByVal ListaTaburetes As List(Of Taburete)) As Boolean
        ' A missing file gives a Nothing dataset, which throws inside the Try of the overload, so
        ' the result is False.
        Return CargarSalon(ObtenerDsDisenyoSalon(NumSalonACargar), ctrlSalon, ListaMesas, ListaTaburetes)
    End Function
    Public Shared Function CargarSalon(ByVal dsDisenyo As DataSetDisenyoSalon, ByVal ctrlSalon As Salon, ByVal ListaMesas As List(Of Taula), ByVal ListaTaburetes As List(Of Taburete)) As Boolean

        ' The lists are cleared even when loading later fails, and they may then hold part of the
        ' controls.
        ListaMesas.Clear()
        ListaTaburetes.Clear()

        Dim nSuspensiones As Integer = 0
        Try
            '
            Dim drSalon As DataSetDisenyoSalon.SalonRow = dsDisenyo.Salon.Rows(0)
            '
            For Each rowMesa As DataSetDisenyoSalon.MesasRow In drSalon.GetChildRows(dsDisenyo.Salon.ChildRelations("Salon_Mesas"))
                ' The Taula and Taburete instances are only built here and added to the salon
                ' later, so a failure while reading the rows leaves the salon as it was.
                If rowMesa.zTipoElemento = 0 Then
                    '
                    Dim m As Taula = New Taula With {.zForma = rowMesa.zForma,
                                                            .zMostrarPlatos = rowMesa.zMostrarPlatos,
                                                            .zNumero = rowMesa.zNumeroMesa,
                                                            .zComensales = rowMesa.zComensales,
                                                            .zNumeroSalon = rowMesa.zNumeroSalon,
                                                            .zOrientacion = rowMesa.zOrientacion,
                                                            .zTamanyo = rowMesa.zTamanyo,
                                                            .zPuntas = rowMesa.zPuntas}

                    m.zComensales = rowMesa.zComensales
                    ListaMesas.Add(m)
                    m.Location = New Point(rowMesa.zX, rowMesa.zY)

                Else

                    Dim t As Taburete = New Taburete With {.zNumero = rowMesa.zNumeroMesa, .zNumeroSalon = rowMesa.zNumeroSalon}
                    ListaTaburetes.Add(t)
                    ' Stools get a square of side zTamanyo at the stored position.
                    t.Bounds = New Rectangle(rowMesa.zX, rowMesa.zY, rowMesa.zTamanyo, rowMesa.zTamanyo)

                End If
            Next
            '
            Dim oPanelesResize As New List(Of PanelResize)
            '
            For Each rowObjeto As DataSetDisenyoSalon.ObjetosRow In drSalon.GetChildRows(dsDisenyo.Salon.ChildRelations("Salon_Objetos"))
                '
                Dim e As ElementoDisenyo = New ElementoDisenyo

                Dim p As New Rectangle(rowObjeto.zX, rowObjeto.zY, rowObjeto.zWidth, rowObjeto.zHeight)

                e.zTipoDeControl = rowObjeto.zTipoObjeto

                If e.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.Imagen Then
                    e.zNombreFicheroImagen = rowObjeto.zRutaImagen

                ElseIf e.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.RECTANGULO Then
                    e.zColorFondo = Color.FromArgb(rowObjeto.zColorFondo)
                    ' The border pen is only set when a positive width is stored.
                    If rowObjeto.zBordeWidth > 0 Then
                        e.zPenBorde.Color = Color.FromArgb(rowObjeto.zBordeColor)
                        e.zPenBorde.Width = rowObjeto.zBordeWidth
                        e.zPenBorde.DashStyle = CType(rowObjeto.zBordeEstilo, Drawing2D.DashStyle)
                    End If
                End If

                e.zBordes = p

                Dim pr As New PanelResize(e)
                ' Panels take the salon's edit mode before insertion; in view mode OnControlAdded
                ' also sets it.
                pr.zModoEdicion = ctrlSalon.zModoEdicion
                oPanelesResize.Add(pr)
                '
            Next
            '
            ctrlSalon.SuspendLayout()
            ' Counts the suspensions still open so that the Finally block resumes layout exactly
            ' as many times, including when an exception interrupts the sequence.
            nSuspensiones += 1
            ' Removes the previous design and resets the background and colors before the saved
            ' values are applied.
            ctrlSalon.zInicializarSalon()

            ' The layout is set before the texture detail and the images, because each of these
            ' setters rebuilds the background using the layout.
            ctrlSalon.BackgroundImageLayout = drSalon.zTipoFondo
            ctrlSalon.zDetalleTextura = drSalon.zDetalleTextura
            ctrlSalon.BackColor = Color.FromArgb(drSalon.zColorFondo)

            ctrlSalon.zRecursoFondoSalon = drSalon.zRecursoTextura
            ' The path goes after the resource: a non-empty path replaces the texture, while an
            ' empty one leaves the texture in place.
            ctrlSalon.zRutaImagenFondo = drSalon.zRutaImagen

            ' Tema Color-Grup
            If Not drSalon.IszColorComprobanteNull Then ctrlSalon.zColorComprobante = Color.FromArgb(drSalon.zColorComprobante)
            If Not drSalon.IszColorFacturadaNull Then ctrlSalon.zColorFacturada = Color.FromArgb(drSalon.zColorFacturada)
            If Not drSalon.IszColorOcupadaNull Then ctrlSalon.zColorOcupada = Color.FromArgb(drSalon.zColorOcupada)
            If Not drSalon.IszMostrarComensalesSentadosNull Then ctrlSalon.MostrarComensalesSentados = drSalon.zMostrarComensalesSentados
            If Not drSalon.IszMostrarTiempoOcupacionMesaNull Then ctrlSalon.MostrarTiempoOcupacionMesa = drSalon.zMostrarTiempoOcupacionMesa
            ctrlSalon.SuspendLayout()
            nSuspensiones += 1
            ' Off while inserting so that OnControlAdded keeps the saved positions instead of
            ' placing the controls randomly.
            ctrlSalon.PosicionAutomaticaAlInsertar = False
            ' Stools go in first, then tables, then panels, which follows the order of the
            ' Controls collection.
            ctrlSalon.Controls.AddRange(ListaTaburetes.ToArray)
            ctrlSalon.Controls.AddRange(ListaMesas.ToArray)
            ctrlSalon.Controls.AddRange(oPanelesResize.ToArray)
            ctrlSalon.ResumeLayout()
            nSuspensiones -= 1
            ' Afterwards automatic placement follows the edit mode, so a viewer salon never moves
            ' the controls added to it later.
            ctrlSalon.PosicionAutomaticaAlInsertar = ctrlSalon.zModoEdicion
            '
        Catch ex As Exception
            Return False
        Finally
            ' Balances every SuspendLayout still open; after the normal path this resumes the
            ' first suspension.
            For i As Integer = 1 To nSuspensiones
                ctrlSalon.ResumeLayout()
            Next
        End Try
        Return True

    End Function

End Class
