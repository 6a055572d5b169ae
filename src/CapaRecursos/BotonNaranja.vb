' A composite button whose look comes from swapping resource images on child controls: eight edge
' pictures, plus a content table holding an icon picture and a text label. The setters for
' EstiloVisual, Icono, Image and Text update the column layout and icon at once, then call
' RedibujarControl. RedibujarControl raises a flag and invalidates once; OnPaint clears the flag
' and runs RecalcularApariencia, so several changes between two paints cost a single edge update.
' Every child forwards Click and MouseDown, re-raised with the control as sender, and
' MouseEnter/MouseLeave, which toggle the hover state. The two enums carry many aliases, so names
' used elsewhere in the program resolve to the same style and icon values.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
''' <summary>
''' Makes Click the event the designer wires when the control is double-clicked; it is the Click
''' declared in this class, not the inherited one.
''' </summary>
<DefaultEvent("Click")>
Public Class BotonNaranja : Inherits UserControl

    ''' <summary>
    ''' Only Naranja and Gris have branches in the EstiloVisual setter, RecalcularApariencia and
    ''' PonerIcono; any other value leaves the centre, edge and icon images as they already were.
    ''' </summary>
    Public Enum TipoEstiloVisual
        Naranja
        Gris
        ' Styles named by the callers of CapaUtil; they draw with the current images.
        Claro
        Azul
        Transparente
        Redondeado
        ConEfectoDeProfundidad
        NuevaValoracion
        Personalizado
        Secundario
        ' Styles the kitchen display (Cocina) names.
        NaranjaMS = Naranja
        NaranjaRedondead = Naranja
        ''' <summary>
        ''' Members after NaranjaRedondead count on from its value 0, so Solido is 1 like Gris,
        ''' Normal 2 like Claro, Nuevo 3, Office2003 4, Guindilla 5 and DevExpress 6; Solido
        ''' therefore draws with the grey images, and the rest behave like the styles they equal.
        ''' </summary>
        Solido
        Normal
        Nuevo
        Office2003
        Guindilla
        DevExpress
    End Enum
    ''' <summary>
    ''' The default of Naranja matches ShouldSerializeEstiloVisual, which writes nothing to the
    ''' designer file for this value.
    ''' </summary>
    Private xEstiloVisual As TipoEstiloVisual = TipoEstiloVisual.Naranja
    <DefaultValue(0)>
    Public Property EstiloVisual As TipoEstiloVisual
        Get
            Return xEstiloVisual
        End Get
        Set(valor As TipoEstiloVisual)
            xEstiloVisual = valor
            ' The centre image and the icon change here; the edges follow in RecalcularApariencia.
            Select Case EstiloVisual
                Case TipoEstiloVisual.Naranja
                    TableLayoutContenido.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_centr
                Case TipoEstiloVisual.Gris
                    TableLayoutContenido.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_centr
            End Select
            PonerIcono()
            RecalcularApariencia()
        End Set
    End Property
    ''' <summary>
    ''' The designer calls ShouldSerialize plus the property name; it returns False for value 0, so
    ''' NaranjaMS and NaranjaRedondead, which equal Naranja, are not written either.
    ''' </summary>
    Protected Function ShouldSerializeEstiloVisual() As Boolean
        If xEstiloVisual = TipoEstiloVisual.Naranja Then
            Return False     ' no serializar
        Else
            Return True      ' serializar
        End If
    End Function
    ''' <summary>
    ''' Only values 1 to 4 and 11 to 18 have images in PonerIcono; every alias resolves to one of
    ''' those numbers, to 0, or to a value from 100 or 200 that has no image.
    ''' </summary>
    Public Enum IconoBoton
        SinIcono = 0
        Aceptar = 1
        Cancelar = 2
        Salir = 3
        Ayuda = 4
        ' -------   Cursores  ----------
        CursorArriba = 11
        CursorAbajo = 12
        CursorDerecha = 13
        CursorIzquierda = 14
        CursorInicioHorizontal = 15
        CursorFinHorizontal = 16
        CursorInicioVertical = 17
        CursorFinVertical = 18
        ' Names used by the callers of CapaUtil: the same icon as the value they stand for...
        Ninguno = 0
        Nada = 0
        Sin_Icono = 0
        Ok = 1
        Check = 1
        Confirm = 1
        Aplicar = 1
        Boton_Aceptar = 1
        aceptarNaranja = 1
        botonOK = 1
        Aspa = 2
        No = 2
        XCancelar = 2
        ic_cancel = 2
        Boton_Cancelar = 2
        cancelarNaranja = 2
        botonCancelar = 2
        Cerrar = 3
        SalirPrograma = 3
        Interrogacion = 4
        FlechaArriba = 11
        FlechaNaranjaArriba = 11
        SubirLista = 11
        FlechaAbajo = 12
        FlechaNaranjaAbajo = 12
        BajarLista = 12
        Derecha = 13
        DerechaNaranja = 13
        FlechaDcha = 13
        Izquierda = 14
        IzquierdaNaranja = 14
        Atras = 14
        FlechaArribaDoble = 17
        FlechaAbajoDoble = 18
        ' Names used by (AgenteSincronizacion) for the same icons.
        TickWhite = 1
        CancelRedSmall = 2
        Cruz = 2
        Unchek = 2
        ' ...and those with no icon of their own here (drawn without one).
        Adelanta = 100
        Anadir
        Borrar
        ConfigImpresion
        Eliminar
        Flecha
        GUARDAR
        Imprimir
        Insertar
        Pasar
        mas
        menos
        Ocultar
        Refrescar
        VistaPrevia
        ' Names the kitchen display (Cocina) uses: arrows and navigation as the cursor icons...
        Flecha_Arriba = 11
        flecha_sel_arriba = 11
        Arriba = 11
        Flecha_Abajo = 12
        flecha_sel_abajo = 12
        Abajo = 12
        Avanzar = 13
        Siguiente = 13
        Retroceder = 14
        Anterior = 14
        Primero = 15
        Ultimo = 16
        flecha_sel_arriba_final = 17
        Inicio = 17
        flecha_sel_abajo_final = 18
        Fin = 18
        MasAcceso = mas
        MenosAcceso = menos
        ' ...and those with no icon of their own here.
        MasFinAcceso = 200
        MenosInicioAcceso
        error1
        ' Names ServidorDePrecios's and ServidorMensajes's screens use for the icons above.
        Save = GUARDAR
        Acept = Aceptar
        ImgCancelar = Cancelar
        [Exit] = Salir
        ImgGuardar = GUARDAR
        ImgDelete = Eliminar
        Delete = Eliminar
    End Enum
    Private xIcono As IconoBoton = IconoBoton.SinIcono     ' ICONO DEL BOTON

    <DefaultValue("0")>
    <Category("Mireto"), Description("Icono predefinido del botón (aceptar, cancelar, cursor...).")>
    Public Property Icono As IconoBoton
        Get
            Return xIcono
        End Get
        Set(value As IconoBoton)
            ' Layout and icon change at once; the edges wait for the next paint.
            xIcono = value
            RecalcularTextoIcono()
            RedibujarControl()
        End Set
    End Property
    Private xImage As Image

    <DefaultValue("0")>
    <Category("Mireto"), Description("Imagen o  icono personalizado.")>
    Public Property Image As Image
        Get
            Return xImage
        End Get
        Set(valor As Image)
            ' A non-Nothing Image takes precedence over Icono in PonerIcono; setting Nothing falls
            ' back to the Icono image for the current style.
            xImage = valor
            RecalcularTextoIcono()
            RedibujarControl()
        End Set
    End Property

#Region " TEXTO "
    Private xText As String

    <Category("Mireto"), Description("Texto del botón.")>
    <EditorBrowsable(EditorBrowsableState.Always)>
    <Browsable(True)>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
    <Bindable(True)>
    Public Overrides Property Text As String
        Get
            ' No text set reads as "", as a control's text does (a window caption can't be Nothing).
            Return If(xText, "")
        End Get
        Set(valor As String)
            ' The VB string = treats Nothing as "", so assigning "" to a control that has no text
            ' exits here; the constructor's Text = "" therefore changes nothing.
            If valor = xText Then Exit Property
            ' The flag is True only when the text switches between empty and non-empty. "Aceptar"
            ' to "Salir" only relabels, while "" to "Salir" also schedules an edge redraw. This
            ' test does not trim, but RecalcularTextoIcono does, so "  " counts as text here yet
            ' is laid out as no text.
            Dim hayCambio As Boolean = False
            If xText = "" Then
                hayCambio = (valor <> "")
            Else
                hayCambio = (valor = "")
            End If
            xText = valor
            LabelTexto.Text = xText

            RecalcularTextoIcono()     ' establece anchuras según si tiene texto o no.
            If hayCambio Then RedibujarControl()     ' Forza Invalidate() si hay cambio.
        End Set
    End Property
#End Region

#Region " TEXT ALIGN "
    <Category("Mireto"), Description("Determina la posición del texto dentro del botón.")>
    Public Property TextAlign As ContentAlignment
        Get
            Return LabelTexto.TextAlign
        End Get
        Set(valor As ContentAlignment)
            ' The alignment applies only while the label paints the text itself; when the text is
            ' taller than the label, LabelTexto_Paint centres it horizontally and ignores this
            ' value.
            If valor = LabelTexto.TextAlign Then Exit Property
            LabelTexto.TextAlign = valor
        End Set
    End Property
#End Region

    Public Overrides Property ForeColor As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(valor As Color)
            MyBase.ForeColor = valor
            ' The label mirrors the control's colour; the overflow drawing in LabelTexto_Paint
            ' reads MyBase.ForeColor directly.
            LabelTexto.ForeColor = ForeColor
        End Set
    End Property


#Region "-----------------------------   ConFoco   -----------------------------------"

    <Category("Mireto"), Description("Establece si el botón tiene foco o no.")>
    <DefaultValue(False)>
    Public Property ConFoco As Boolean
        Get
            ' There is no backing field; the Selectable style flag is the state, and the
            ' constructor starts it False.
            Return GetStyle(ControlStyles.Selectable)
        End Get
        Set(value As Boolean)
            SetStyle(ControlStyles.Selectable, value)
        End Set
    End Property
#End Region


    ''' <summary>
    ''' Read by the hover handlers and by RecalcularApariencia; the setter does not repaint, so a
    ''' change shows only at the next redraw.
    ''' </summary>
    Private xConHover As Boolean = True    ' con Hover o no

    <Category("Mireto"), Description("Establece si el botón tiene un efecto visual al pasar el ratón por encima.")>
    Public Property ConHover As Boolean
        Get
            Return xConHover
        End Get
        Set(value As Boolean)
            xConHover = value
        End Set
    End Property

    Public Sub New()

        InitializeComponent()     ' Add any initialization after the InitializeComponent() call.

        ' Double buffering and painting only in WM_PAINT limit flicker while images change;
        ' SupportsTransparentBackColor allows a transparent BackColor.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.Opaque, False)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.Selectable, False)     ' Establece si el botón tiene foco o  no.

        Width = 122
        Height = 45
        Text = ""
        ' The fields are assigned directly rather than through the setters, so no layout or icon
        ' recalculation runs here.
        xImage = Nothing
        xIcono = IconoBoton.SinIcono
        LabelTexto.Text = ""
        PictureIcono.BackgroundImage = Nothing
        ' All eleven child controls forward Click, so a click anywhere on the button raises this
        ' control's Click with the control as sender.
        AddHandler PictureSupIzq.Click, AddressOf LanzarEventoClick
        AddHandler PictureSup.Click, AddressOf LanzarEventoClick
        AddHandler PictureSupDer.Click, AddressOf LanzarEventoClick
        AddHandler PictureIzq.Click, AddressOf LanzarEventoClick
        AddHandler PictureIcono.Click, AddressOf LanzarEventoClick
        AddHandler LabelTexto.Click, AddressOf LanzarEventoClick
        AddHandler TableLayoutContenido.Click, AddressOf LanzarEventoClick
        AddHandler PictureDer.Click, AddressOf LanzarEventoClick
        AddHandler PictureInfIzq.Click, AddressOf LanzarEventoClick
        AddHandler PictureInf.Click, AddressOf LanzarEventoClick
        AddHandler PictureInfDer.Click, AddressOf LanzarEventoClick

        ' MouseDown is forwarded with its event arguments unchanged, so X and Y are those reported
        ' by the child that was pressed.
        AddHandler PictureSupIzq.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureSup.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureSupDer.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureIzq.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureIcono.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler LabelTexto.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler TableLayoutContenido.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureDer.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureInfIzq.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureInf.MouseDown, AddressOf LanzarEventoMouseDown
        AddHandler PictureInfDer.MouseDown, AddressOf LanzarEventoMouseDown

        ' Enter and Leave come only from the children. As the pointer crosses between them, xHover
        ' is set and cleared, and the edges show whatever value it holds at the next paint.
        AddHandler PictureSupIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureSup.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureSupDer.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureIcono.MouseEnter, AddressOf EventoMouseEnter
        AddHandler LabelTexto.MouseEnter, AddressOf EventoMouseEnter
        AddHandler TableLayoutContenido.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureDer.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInfIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInf.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInfDer.MouseEnter, AddressOf EventoMouseEnter

        AddHandler PictureSupIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureSup.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureSupDer.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureIcono.MouseLeave, AddressOf EventoMouseLeave
        AddHandler LabelTexto.MouseLeave, AddressOf EventoMouseLeave
        AddHandler TableLayoutContenido.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureDer.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInfIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInf.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInfDer.MouseLeave, AddressOf EventoMouseLeave

    End Sub

#Region "---------------------------   RedibujarControl()   ------------------------------"

    ''' <summary>
    ''' True while an edge recalculation is pending; it also keeps repeated calls from invalidating
    ''' more than once before the paint.
    ''' </summary>
    Private mRecalcularApariencia As Boolean

    ''' <summary>
    ''' Coalesces requests: the first call invalidates, and later calls do nothing until OnPaint
    ''' clears the flag.
    ''' </summary>
    Private Sub RedibujarControl()
        If Not mRecalcularApariencia Then
            mRecalcularApariencia = True
            Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' A resize schedules a recalculation, but with mUltimaVisual unchanged RecalcularApariencia
    ''' returns without reloading images.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        RedibujarControl()
    End Sub


#End Region

    Private xHover As Boolean

    ''' <summary>
    ''' With ConHover off, the pointer state is not tracked at all.
    ''' </summary>
    Private Sub EventoMouseEnter(sender As Object, e As EventArgs)
        If Not ConHover Then Exit Sub
        xHover = True
        RedibujarControl()
    End Sub

    Private Sub EventoMouseLeave(sender As Object, e As EventArgs)
        If Not ConHover Then Exit Sub
        xHover = False
        RedibujarControl()
    End Sub

    ''' <summary>
    ''' RecalcularApariencia runs before the base paint; its image assignments go to child controls,
    ''' which repaint themselves.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
        If mRecalcularApariencia Then
            mRecalcularApariencia = False
            RecalcularApariencia()
        End If
        MyBase.OnPaint(pe)
        Try
            DibujarControl(pe)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DibujarControl(pe As PaintEventArgs)

    End Sub

#Region " ----------------   SETEO FUENTE   --------------"
    ''' <summary>
    ''' Keeps the label's font equal to the control's, which also feeds the measurements in
    ''' LabelTexto_Paint.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        LabelTexto.Font = Font
    End Sub
#End Region

    ''' <summary>
    ''' 0 means nothing loaded yet, 1 orange hover, 2 orange plain, 3 grey hover and 4 grey plain; a
    ''' match skips reassigning the eight images, and a style change always gives a different
    ''' number.
    ''' </summary>
    Private mUltimaVisual As Integer     ' para optimizar procesador en el cálculo de la imagen del botón 

    Private Sub RecalcularApariencia()

        ' Styles other than Naranja and Gris have no branch and leave the edges untouched.
        Select Case xEstiloVisual
            Case TipoEstiloVisual.Naranja
                ' With hover off, the orange branch returns before loading anything, so the edges
                ' keep the images they last had.
                If Not xConHover Then Exit Sub
                If xHover Then
                    If mUltimaVisual = 1 Then Exit Sub      ' optimización procesador
                    mUltimaVisual = 1
                    PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_sup_izq
                    PictureSup.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_sup
                    PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_sup_der
                    PictureIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_izq
                    PictureDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_der
                    PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_inf_izq
                    PictureInf.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_inf
                    PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_hov_inf_der
                Else
                    If mUltimaVisual = 2 Then Exit Sub      ' optimización procesador
                    mUltimaVisual = 2
                    PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_sup_izq
                    PictureSup.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_sup
                    PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_sup_der
                    PictureIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_izq
                    PictureDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_der
                    PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_inf_izq
                    PictureInf.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_inf
                    PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonNaranja.zbtn_nrnj_inf_der
                End If
            Case TipoEstiloVisual.Gris
                ' In grey with hover off, the plain images are used even if xHover is still True;
                ' if they are already shown, it returns at once.
                If Not xConHover AndAlso mUltimaVisual = 4 Then Exit Sub
                If xHover AndAlso xConHover Then
                    If mUltimaVisual = 3 Then Exit Sub      ' optimización procesador
                    mUltimaVisual = 3
                    PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup_izq
                    PictureSup.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup
                    PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup_der
                    PictureIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_izq
                    PictureDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_der
                    PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf_izq
                    PictureInf.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf
                    PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf_der
                Else
                    If mUltimaVisual = 4 Then Exit Sub      ' optimización procesador
                    mUltimaVisual = 4
                    PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup_izq
                    PictureSup.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup
                    PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup_der
                    PictureIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_izq
                    PictureDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_der
                    PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf_izq
                    PictureInf.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf
                    PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf_der
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The table's three columns are set as a group so that their share of the width follows the
    ''' text and icon state.
    ''' </summary>
    Private Sub RecalcularTextoIcono()     ' establece anchuras según si tiene texto o no.
        ' For Nothing or whitespace-only text, columns 1 and 2 collapse to zero and column 0 takes
        ' the whole width.
        If xText Is Nothing OrElse xText.Trim = "" Then     ' no tiene texto
            TableLayoutContenido.ColumnStyles(1).SizeType = SizeType.Absolute
            TableLayoutContenido.ColumnStyles(1).Width = 0
            TableLayoutContenido.ColumnStyles(2).SizeType = SizeType.Absolute
            TableLayoutContenido.ColumnStyles(2).Width = 0
            TableLayoutContenido.ColumnStyles(0).SizeType = SizeType.Percent
            TableLayoutContenido.ColumnStyles(0).Width = 100
        ElseIf xIcono = IconoBoton.SinIcono AndAlso xImage Is Nothing Then      'Tiene texto pero no icono
            TableLayoutContenido.ColumnStyles(0).SizeType = SizeType.Absolute
            TableLayoutContenido.ColumnStyles(0).Width = 0
            TableLayoutContenido.ColumnStyles(1).SizeType = SizeType.Percent
            TableLayoutContenido.ColumnStyles(1).Width = 100
            TableLayoutContenido.ColumnStyles(2).SizeType = SizeType.Absolute
            TableLayoutContenido.ColumnStyles(2).Width = 0
        Else    'TIENE TEXTO e Icono
            TableLayoutContenido.ColumnStyles(0).SizeType = SizeType.Percent
            TableLayoutContenido.ColumnStyles(0).Width = 33
            TableLayoutContenido.ColumnStyles(1).SizeType = SizeType.Percent
            TableLayoutContenido.ColumnStyles(1).Width = 60
            TableLayoutContenido.ColumnStyles(2).SizeType = SizeType.Percent
            TableLayoutContenido.ColumnStyles(2).Width = 7
        End If
        ' Running last means every change to Text, Icono or Image also refreshes the icon image
        ' and its layout.
        PonerIcono()
    End Sub

    Private Sub PonerIcono()
        ' A custom Image wins regardless of style and of Icono.
        If xImage IsNot Nothing Then
            PictureIcono.BackgroundImage = xImage
        Else
            ' Any other style has no branch, so PictureIcono keeps its previous image unless Image
            ' is set.
            Select Case xEstiloVisual
                Case TipoEstiloVisual.Naranja
                    Select Case xIcono
                        Case IconoBoton.Aceptar
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_ok
                        Case IconoBoton.Cancelar
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cancelar
                        Case IconoBoton.Salir
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_salir
                        Case IconoBoton.Ayuda
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_ayuda
                        ' -------------------------------------- cursores -------------------------------
                        Case IconoBoton.CursorArriba
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_arriba
                        Case IconoBoton.CursorAbajo
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_abajo
                        Case IconoBoton.CursorDerecha
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_derecha
                        Case IconoBoton.CursorIzquierda
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_izquierda
                        Case IconoBoton.CursorInicioHorizontal
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_inicio_horizontal
                        Case IconoBoton.CursorFinHorizontal
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_fin_horizontal
                        Case IconoBoton.CursorInicioVertical
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_inicio_vertical
                        Case IconoBoton.CursorFinVertical
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonNaranja.ico_btn_nrnj_cursor_fin_vertical
                        Case Else
                            PictureIcono.BackgroundImage = Nothing
                    End Select
                Case TipoEstiloVisual.Gris
                    Select Case xIcono
                        Case IconoBoton.Aceptar
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_ok
                        Case IconoBoton.Cancelar
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cancelar
                        Case IconoBoton.Salir
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_salir
                        Case IconoBoton.Ayuda
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_ayuda
                        ' -------------------------------------- cursores -------------------------------
                        Case IconoBoton.CursorArriba
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_arriba
                        Case IconoBoton.CursorAbajo
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_abajo
                        Case IconoBoton.CursorDerecha
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_derecha
                        Case IconoBoton.CursorIzquierda
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_izquierda
                        Case IconoBoton.CursorInicioHorizontal
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_inicio_horizontal
                        Case IconoBoton.CursorFinHorizontal
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_fin_horizontal
                        Case IconoBoton.CursorInicioVertical
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_inicio_vertical
                        Case IconoBoton.CursorFinVertical
                            PictureIcono.BackgroundImage = My.Resources.ResourcesBotonGris.ico_btn_gris_cursor_fin_vertical
                        Case Else
                            PictureIcono.BackgroundImage = Nothing
                    End Select

            End Select


        End If
        Try
            ' A 32-pixel-high icon in a 24-pixel box is zoomed down to fit; in a 40-pixel box it
            ' is centred at its own size.
            If PictureIcono.BackgroundImage IsNot Nothing Then
                If PictureIcono.Height < PictureIcono.BackgroundImage.Height Then
                    PictureIcono.BackgroundImageLayout = ImageLayout.Zoom
                Else
                    PictureIcono.BackgroundImageLayout = ImageLayout.Center
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LabelTexto_Paint(sender As Object, e As PaintEventArgs) Handles LabelTexto.Paint

        ' ####################################################################################################
        ' ESTO SÓLO LO HACEMOS PARA EVITAR QUE SI EL TEXTO QUE TENEMOS SOBRE EL BOTÓN NARANJA TIENE UNA ALTURA
        ' SUPERIOR AL DEL CUADRO DE TEXTO DEL CONTROL...  CON UN FONT DE SIZE 8.25 POR EJEMPLO...
        ' ####################################################################################################
        Dim g As Graphics = e.Graphics
        ' The text is measured with the label's font to find the horizontal and vertical margins
        ' that would centre it.
        Dim textWidth As Integer = CInt(g.MeasureString(xText, LabelTexto.Font).Width)
        Dim espacioLibreWidth As Integer = LabelTexto.Width - textWidth
        Dim margenTextoWidth As Integer = espacioLibreWidth \ 2
        Dim textHeight As Integer = CInt(g.MeasureString(xText, LabelTexto.Font).Height)
        Dim espacioLibreHeight As Integer = LabelTexto.Height - textHeight
        Dim margenTextoHeight As Integer = espacioLibreHeight \ 2
        ' This holds exactly when the text is taller than the label. With a label height of 20 and
        ' a text height of 26, the margin is -6 \ 2 = -3; since -3 + 26 = 23 > 20, the margin
        ' becomes -3 - 3 = -6, so the text is drawn with its bottom on the label's bottom edge and
        ' its top clipped.
        If margenTextoHeight + textHeight > LabelTexto.Height Then
            ' Dibuja el texto en la posición calculada
            margenTextoHeight = margenTextoHeight - (margenTextoHeight + textHeight - LabelTexto.Height)
            Using pincel As New SolidBrush(MyBase.ForeColor)
                e.Graphics.DrawString(xText, LabelTexto.Font, pincel, margenTextoWidth, margenTextoHeight)
            End Using
            ' The label then has no text to paint beneath this drawing; xText still holds it.
            LabelTexto.Text = ""     'para que no lo pinte el label
        Else
            ' When the text fits again, for example after the label grows, the label's text is
            ' restored and the label paints it with TextAlign.
            If LabelTexto.Text <> xText Then LabelTexto.Text = xText
        End If

    End Sub

    ''' <summary>
    ''' Invalidating on resize reruns the overflow test above for the new height.
    ''' </summary>
    Private Sub LabelTexto_Resize(sender As Object, e As EventArgs) Handles LabelTexto.Resize
        LabelTexto.Invalidate()
    End Sub

    ''' <summary>
    ''' Declared in this class and raised only from LanzarEventoClick, always with the control as
    ''' sender.
    ''' </summary>
    Public Event Click(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Child clicks, PerformClick, and Enter or Space all pass through here, so an override in a
    ''' derived class sees every route.
    ''' </summary>
    Protected Overridable Sub LanzarEventoClick(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub

    ''' <summary>
    ''' Raises Click as a click on the button would.
    ''' </summary>
    Public Sub PerformClick()
        LanzarEventoClick(Me, EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Shadows the inherited MouseDown; only presses on the children reach it, re-raised with the
    ''' control as sender.
    ''' </summary>
    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
    Protected Overridable Sub LanzarEventoMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        RaiseEvent MouseDown(Me, e)
    End Sub

    ''' <summary>
    ''' Only stored; nothing in this class reads it when the button is clicked.
    ''' </summary>
    Private _DialogResult As DialogResult
    Public Property DialogResult() As DialogResult
        Get
            Return _DialogResult
        End Get
        Set
            _DialogResult = Value
        End Set
    End Property

    ''' <summary>
    ''' Keys arrive only while the control has focus, which ConFoco governs; the constructor starts
    ''' it False.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            ' The KeyEventArgs is passed on as the Click's EventArgs, and marking it handled keeps
            ' the key from further processing.
            LanzarEventoClick(Me, e)
            e.Handled = True
        End If
    End Sub
End Class
