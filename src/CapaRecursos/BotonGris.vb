' Implements a gray button as a user control built from a 3x3 grid of border pictures around a
' content table that holds a letter label and a text label. Clicks on the ten pictures and labels,
' and Enter or Space key presses, are all re-raised as the control's own Click event with the
' control as sender. Hover changes, resizes and a Letra change between empty and non-empty all
' call RedibujarControl, which only sets a flag and invalidates. The next OnPaint reads that flag
' once to size the letter column and swap the border images between the normal and hover sets.
' Font changes are copied onto both labels.
Option Explicit On

<System.ComponentModel.DefaultEvent("Click")>
Partial Public Class BotonGris
    Inherits System.Windows.Forms.UserControl

#Region "Propiedades Aspecto"
    ''' <summary>
    ''' Reads and writes LabelTexto directly, so the control keeps no text of its own. The setter
    ''' skips equal values, so the label's text is not reassigned needlessly.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Texto del botón."),
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always),
     System.ComponentModel.Browsable(True),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible),
    System.ComponentModel.Bindable(True)>
    Public Overrides Property Text() As String
        Get
            Return Me.LabelTexto.Text
        End Get
        Set(ByVal value As String)
            If Me.LabelTexto.Text <> value Then
                LabelTexto.Text = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Also forwards to LabelTexto; LabelLetra keeps its own alignment.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Determina la posición del texto dentro del botón.")>
    Public Property TextAlign() As System.Drawing.ContentAlignment
        Get
            Return Me.LabelTexto.TextAlign
        End Get
        Set(ByVal value As System.Drawing.ContentAlignment)
            If value <> Me.LabelTexto.TextAlign Then
                Me.LabelTexto.TextAlign = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shown in the narrow first column of the content table, left of the main text.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"),
    System.ComponentModel.Description("Letra que identifica el botón (A Departamentos, B Grupos de Comentarios...).")>
    Public Property Letra() As String
        Get
            Return Me.LabelLetra.Text
        End Get
        Set(ByVal value As String)
            If Me.LabelLetra.Text <> value Then
                ' Only a change between empty and non-empty alters layout, because OnPaint
                ' switches the letter column between 0 px and 15 percent. "A" to "B" causes no
                ' redraw; "" to "A" does.
                Dim EfectoReflejo As Boolean = False
                If Me.LabelLetra.Text = "" AndAlso value <> "" Then EfectoReflejo = True
                If Me.LabelLetra.Text <> "" AndAlso value = "" Then EfectoReflejo = True
                Me.LabelLetra.Text = value
                If EfectoReflejo = True Then Me.RedibujarControl()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps straight to ControlStyles.Selectable, which the constructor sets False, so by default
    ''' the button does not take focus and needs this True for OnKeyDown to see Enter or Space.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Establece si el botón tiene foco o no.")>
    Public Shadows Property ConFoco() As Boolean
        Get
            Return Me.GetStyle(ControlStyles.Selectable)
        End Get
        Set(ByVal value As Boolean)
            Me.SetStyle(ControlStyles.Selectable, value)
        End Set
    End Property

    ''' <summary>
    ''' Backing field for ConHover, on by default.
    ''' </summary>
    Private xConHover As Boolean = True
    <System.ComponentModel.Category("Mireto"),
     System.ComponentModel.Description("Establece si el botón tiene un efecto visual al pasar el ratón por encima.")>
    Public Property ConHover() As Boolean
        Get
            Return xConHover
        End Get
        Set(ByVal value As Boolean)
            xConHover = value
        End Set
    End Property
#End Region

    'La tabla contiene 3 filas y 3 columnas.  
    '                  7px      -------100%--------      7px
    '      --------------------------------------------------------------------------------
    '      |ftabSupIzq                 ftabSupCentr                   ftabSupDer          |
    '   7px|                                fPictureSup                                  |
    '      --------------------------------------------------------------------------------
    '      |ftabMedIzq                fTabContenido                  ftabMedDer           |
    '100% |         fPictureIzq      fLabelLetra  fLabelTexto         fPictureDer         |
    '      |                                                                              |
    '      --------------------------------------------------------------------------------
    '      |ftabInfIzq                 fTabInfCentr                   ftabInfDer          |
    '   7px|                                fPictureinf                                  |
    '      |                                                                             |
    '      --------------------------------------------------------------------------------
    'La RowStyle tiene el SizeType.percent porque puede ser Text o Auto.

    Public Sub New()
        ' Must run first: every AddHandler below attaches to children it creates.
        Me.InitializeComponent()
        ' Double buffering with all painting in WM_PAINT keeps the border image swaps from
        ' flickering.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.Opaque, False)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.SetStyle(ControlStyles.Selectable, False)

        ' When this changes the size, OnResize calls RedibujarControl, so the first paint sizes
        ' the letter column and loads the border images.
        Me.Width = 220
        Me.Height = 45


        ' The grid covers the whole surface, so each piece forwards its click; otherwise clicks
        ' would land on the children and never reach the button's Click.
        AddHandler PictureSupIzq.Click, AddressOf LanzarEventoClick
        AddHandler PictureSup.Click, AddressOf LanzarEventoClick
        AddHandler PictureSupDer.Click, AddressOf LanzarEventoClick
        AddHandler PictureIzq.Click, AddressOf LanzarEventoClick
        AddHandler LabelLetra.Click, AddressOf LanzarEventoClick
        AddHandler LabelTexto.Click, AddressOf LanzarEventoClick
        AddHandler PictureDer.Click, AddressOf LanzarEventoClick
        AddHandler PictureInfIzq.Click, AddressOf LanzarEventoClick
        AddHandler PictureInf.Click, AddressOf LanzarEventoClick
        AddHandler PictureInfDer.Click, AddressOf LanzarEventoClick

        ' Enter and leave come from each child separately, and each one updates xHover and
        ' schedules a repaint.
        AddHandler PictureSupIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureSup.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureSupDer.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler LabelLetra.MouseEnter, AddressOf EventoMouseEnter
        AddHandler LabelTexto.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureDer.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInfIzq.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInf.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureInfDer.MouseEnter, AddressOf EventoMouseEnter
        AddHandler PictureSupIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureSup.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureSupDer.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler LabelLetra.MouseLeave, AddressOf EventoMouseLeave
        AddHandler LabelTexto.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureDer.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInfIzq.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInf.MouseLeave, AddressOf EventoMouseLeave
        AddHandler PictureInfDer.MouseLeave, AddressOf EventoMouseLeave

    End Sub

    ''' <summary>
    ''' Defers the costly work to OnPaint: several calls before one paint still cost a single
    ''' recalculation.
    ''' </summary>
    Private Sub RedibujarControl()
        Me.mRecalcularApariencia = True
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Percent column widths and border images are recomputed after every size change.
    ''' </summary>
    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        Me.RedibujarControl()
    End Sub

    Private Sub EventoMouseEnter(sender As Object, e As EventArgs)
        ' With ConHover off, xHover keeps its last value and no repaint is scheduled.
        If Me.ConHover Then
            Me.xHover = True
            Me.RedibujarControl()
        End If
    End Sub
    Private Sub EventoMouseLeave(sender As Object, e As EventArgs)
        If Me.ConHover Then
            Me.xHover = False
            Me.RedibujarControl()
        End If
    End Sub

    ''' <summary>
    ''' Set by RedibujarControl and cleared by the first OnPaint that consumes it.
    ''' </summary>
    Private mRecalcularApariencia As Boolean
    Private xHover As Boolean
    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        ' The flag is cleared before anything else so the Invalidate further down repaints without
        ' recalculating again.
        If Me.mRecalcularApariencia = True Then
            Me.mRecalcularApariencia = False
            ' An empty letter gets an absolute 0 px column so the text fills the row; otherwise 15
            ' percent goes to the letter and 85 to the text, e.g. 30 px and 170 px out of 200 px
            ' of percent space.
            If Me.LabelLetra.Text = "" Then
                Me.TableLayoutContenido.ColumnStyles(0).SizeType = SizeType.Absolute
                Me.TableLayoutContenido.ColumnStyles(0).Width = 0
            Else
                Me.TableLayoutContenido.ColumnStyles(0).SizeType = SizeType.Percent
                Me.TableLayoutContenido.ColumnStyles(0).Width = 15
                Me.TableLayoutContenido.ColumnStyles(1).Width = 85
            End If

            ' With hover disabled the pictures keep whatever images they already have.
            If Me.xConHover = True Then
                If Me.xHover = True Then
                    Me.PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup_izq
                    Me.PictureSup.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup
                    Me.PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_sup_der
                    Me.PictureIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_izq
                    Me.PictureDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_der
                    Me.PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf_izq
                    Me.PictureInf.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf
                    Me.PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_hov_inf_der
                Else
                    Me.PictureSupIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup_izq
                    Me.PictureSup.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup
                    Me.PictureSupDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_sup_der
                    Me.PictureIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_izq
                    Me.PictureDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_der
                    Me.PictureInfIzq.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf_izq
                    Me.PictureInf.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf
                    Me.PictureInfDer.BackgroundImage = My.Resources.ResourcesBotonGris.zbtn_gris_inf_der
                End If
            End If

            ' Changing column styles and background images during paint needs another paint to
            ' show them; since the flag is already False, that paint skips this block.
            Me.Invalidate()
        End If
        ' Raises the Paint event for outside handlers before any drawing of the control's own.
        MyBase.OnPaint(pe)
        Try
            Me.DibujarControl(pe)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DibujarControl(ByVal pe As System.Windows.Forms.PaintEventArgs)
    End Sub

#Region "Evento Click"
    ''' <summary>
    ''' Shadows the inherited Click so consumers get one event from child clicks and keys alike;
    ''' sender is always the button, never the picture or label that was hit.
    ''' </summary>
    Public Shadows Event Click(ByVal sender As Object, ByVal e As EventArgs)
    Private Sub LanzarEventoClick(sender As Object, e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub
#End Region

    ''' <summary>
    ''' Only reached when the button has focus, which requires ConFoco True.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' Permito tratar la pulsación del Intro y la barra espaciadora como un click.
        If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space Then
            ' Marks the key as handled before raising Click; held keys repeat KeyDown and
            ' therefore Click.
            e.Handled = True
            RaiseEvent Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Assigned explicitly so both labels match the control's font even if they carry their own.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
        MyBase.OnFontChanged(e)
        Me.LabelTexto.Font = Me.Font
        Me.LabelLetra.Font = Me.Font
    End Sub

End Class
