Imports System.Windows.Forms
''' <summary>
''' This panel hosts PanelResize elements. A left drag over the panel draws a dashed rectangle. On
''' release, every visible element whose zBordes touches it is flagged. The last one becomes the
''' primary, and the rest follow its moves.
''' </summary>
Public Class PanelDisenyoImpresion
    Inherits Panel

    ''' <summary>
    ''' Constructor de la Clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Iniciación de las variables Formulario de Posición
    ''' para poder realizar cambios
    ''' </summary>
    ''' <param name="FrmPosicionyTamanyo"></param>
    ''' <remarks></remarks>
    Public Sub setFormPosTamanyo(ByVal FrmPosicionyTamanyo As FormPosicionYTamanyo)
        Me.mFrmPosicionyTamanyo = FrmPosicionyTamanyo
    End Sub

    ''' <summary>
    ''' Panel que representa la sección seleccionada
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents m_ElementoSeleccionado As PanelResize = Nothing

    Private WithEvents mFrmPosicionyTamanyo As FormPosicionYTamanyo

    Private mPuntoDeMenu As New Point

    Private mMouseSeleccionInicio As Point
    Private mMouseSeleccionFin As Point
    Private mRectSeleccion As Rectangle
    Private mMousePulsado As Boolean

    Private mElementosSeleccionados As New List(Of PanelResize)

    ''' <summary>
    ''' Cuando se hace botón derecho en el panel que contiene los controles de
    ''' diseño del formulario (por ejemplo, label, botón, imagen, ...). Estableciendo
    ''' la propiedad DefaultContextMenu o ContextMenu a null elimina el menú que tiene
    ''' asignado por defecto.
    ''' </summary>
    ''' <value>Punto donde se hizo la acción del botón derecho</value>
    ''' <returns>Punto del botón derecho</returns>
    Public ReadOnly Property PuntoDeMenu() As Point
        Get
            Return Me.mPuntoDeMenu
        End Get
    End Property


    ''' <summary>
    ''' Every button press clears the current selection, including right-clicks.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            mMouseSeleccionInicio = Me.PointToClient(MousePosition)
            mMousePulsado = True
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            ' This is kept so PuntoDeMenu can report where the context menu was opened.
            mPuntoDeMenu = e.Location
        End If

        seleccionPanel(Nothing)

    End Sub


    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)

        If mMousePulsado Then
            mMousePulsado = False
            mMouseSeleccionFin = Me.PointToClient(MousePosition)
            CalcularRectanguloSeleccion()
            GetElementosSeleccionados()
            ' Passing True also repaints the children, so SeleccionGris changes show. The dashed
            ' rectangle disappears because mMousePulsado is now False.
            Me.Invalidate(True)
        End If


    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)
        If mMousePulsado Then
            mMouseSeleccionFin = Me.PointToClient(MousePosition)
            CalcularRectanguloSeleccion()
            Me.Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        If mMousePulsado Then
            Using plm As New Pen(Drawing.Color.Black, 1)
                plm.DashStyle = Drawing2D.DashStyle.Dash
                e.Graphics.DrawRectangle(plm, mRectSeleccion)
            End Using
        End If


    End Sub

    ''' <summary>
    ''' Normalising the corners gives a non-negative size in any drag direction. A start of (50, 80)
    ''' and an end of (10, 20) give (10, 20, 40, 60).
    ''' </summary>
    Private Sub CalcularRectanguloSeleccion()
        Dim xIn As Integer = Math.Min(mMouseSeleccionFin.X, mMouseSeleccionInicio.X)
        Dim yIn As Integer = Math.Min(mMouseSeleccionFin.Y, mMouseSeleccionInicio.Y)

        Dim width As Integer = Math.Max(mMouseSeleccionFin.X, mMouseSeleccionInicio.X) - xIn
        Dim height As Integer = Math.Max(mMouseSeleccionFin.Y, mMouseSeleccionInicio.Y) - yIn


        mRectSeleccion = New Rectangle(xIn, yIn, width, height)


    End Sub

    ''' <summary>
    ''' Every control in Controls must be a PanelResize. Any other type throws InvalidCastException
    ''' in these loops.
    ''' </summary>
    Public Sub GetElementosSeleccionados()
        For Each p As PanelResize In Me.Controls
            p.SeleccionGris = False
        Next

        mElementosSeleccionados.Clear()

        For Each p As PanelResize In Me.Controls
            If p.Visible Then
                If mRectSeleccion.IntersectsWith(p.zBordes) Then
                    p.SeleccionGris = True
                    mElementosSeleccionados.Add(p)
                End If
            End If
        Next

        ' setFormPosTamanyo must have been called first, because mFrmPosicionyTamanyo is used
        ' without a Nothing check.
        If mElementosSeleccionados.Count > 0 Then
            m_ElementoSeleccionado = mElementosSeleccionados(mElementosSeleccionados.Count - 1)
            m_ElementoSeleccionado.SeleccionClick = True
            Me.mFrmPosicionyTamanyo.Limites = New Rectangle(New Point(0, 0), Me.Size)
            Me.mFrmPosicionyTamanyo.PanelDeFormPropiedades = Me.m_ElementoSeleccionado

            ' The primary is removed from the list, so the list holds only the followers moved by
            ' PanelMoviendo.
            mElementosSeleccionados.RemoveAt(mElementosSeleccionados.Count - 1)
        End If

    End Sub

    ''' <summary>
    ''' Each follower is shifted by the same increment the primary reports.
    ''' </summary>
    Public Sub PanelMoviendo(ByVal puntoFinal As Point, ByVal incremento As Size) Handles m_ElementoSeleccionado.PanelMoviendo
        For Each p As PanelResize In mElementosSeleccionados
            p.zBordes = New Rectangle( _
                Point.Add(p.zBordes.Location, incremento), _
                p.zBordes.Size)
        Next

    End Sub

    ''' <summary>
    ''' Si se hace click en una sección se indicará la nueva sección seleccionada a crear nuevos objetos.
    ''' Lo que se pretende es, una vez seleccionado un elemento (ver PanelResize.vb) que se cree encima
    ''' </summary>
    ''' <param name="panelr">Sección seleccionada de entre 1..n secciones posibles</param>
    ''' <remarks></remarks>
    Public Sub seleccionPanel(ByVal panelr As PanelResize)
        ' quitamos la lila al ultimo seleccionado si es que
        ' se ha pulsado otra diferente
        If Not m_ElementoSeleccionado Is Nothing Then
            m_ElementoSeleccionado.SeleccionClick = False
            m_ElementoSeleccionado = Nothing
        End If

        For Each pc As PanelResize In Me.mElementosSeleccionados
            pc.SeleccionClick = False
        Next

        Me.mElementosSeleccionados.Clear()


        If panelr Is Nothing Then
            m_ElementoSeleccionado = Nothing

            If Not Me.mFrmPosicionyTamanyo Is Nothing Then
                Me.mFrmPosicionyTamanyo.PanelDeFormPropiedades = Nothing
            End If


        Else
            ' A previous primary was already reset to False above. Clicking it again therefore
            ' toggles it back to True, and it stays selected.
            panelr.SeleccionClick = Not panelr.SeleccionClick

            If panelr.SeleccionClick Then
                m_ElementoSeleccionado = panelr

                Me.mFrmPosicionyTamanyo.Limites = New Rectangle(New Point(0, 0), Me.Size)
                Me.mFrmPosicionyTamanyo.PanelDeFormPropiedades = panelr
            End If

            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Cambio de Sección actualiza el layout del formulario y las posiciones de los componentes que lo involucran
    ''' </summary>
    ''' <param name="nuevaSeccion"></param>
    ''' <remarks>Migración de la configuración de formatos de ticket.</remarks>
    Public Sub CambioSeccion(ByVal nuevaSeccion As Integer, ByVal alturaSeccionMM As Integer)
        ' Showing only the elements whose zCodSeccion matches assumes no selection spans sections,
        ' so the selection is cleared first.
        seleccionPanel(Nothing)

        For Each ctl As PanelResize In Me.Controls
            ctl.Visible = (ctl.zCodSeccion = nuevaSeccion)
        Next

        Me.Height = zModImpresionDeclaracions.ConvierteMMAPixels(alturaSeccionMM)
    End Sub


End Class
