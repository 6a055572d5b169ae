' Presents selectable vending options in FlowLayoutPanel1 as pages of at most sixteen, drawn into
' a fixed pool of OpcionesVendingVer34 controls. EstablecerOpciones recreates that pool, fills
' mOpcXpagina with pages and shows the first one. PaginaMas and PaginaMenos change
' mIndexPaginaActual and redraw through PonerPaginaIndexActual. Clicks on pooled controls come out
' as ClickOpcion, carrying the control's Seleccionado and drDatos.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing

<DefaultEvent("clickOpcion")> _
Public Class ContenedorOpcionesVendingVer34

    Private ReadOnly mOpcXpagina As List(Of List(Of IOpcionesTPVVisualizacion))
    Public ReadOnly Property NumElementosMax() As Integer = 16
    Private mIndexPaginaActual As Integer = 0
    Private ReadOnly MultiSeleccion As Boolean
    Private ReadOnly Property szplu As Size = New Size(511, 70)
#Region "Control Arrastrar y No soltar"


#End Region
#Region "Eventos"
    Public Event ClickOpcion(ByVal Seleccionado As Boolean, ByVal dr As DataRow)

#End Region

#Region "Constructores"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        mOpcXpagina = New List(Of List(Of IOpcionesTPVVisualizacion))
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
#End Region

#Region "EstablecerOpciones"
    ''' <summary>
    ''' Every pooled control uses this one handler; a sender that does not implement
    ''' IOpcionesTPVVisualizacion makes the cast throw.
    ''' </summary>
    Private Sub OpcionClickada(ByVal sender As Object, ByVal e As EventArgs)
        Dim AuxOpc As IOpcionesTPVVisualizacion
        AuxOpc = CType(sender, IOpcionesTPVVisualizacion)
        RaiseEvent ClickOpcion(AuxOpc.Seleccionado, AuxOpc.drDatos)
    End Sub


    ''' <summary>
    ''' A null or empty list clears the pages but leaves the pool and its visible controls as they
    ''' were, and draws nothing.
    ''' </summary>
    Public Sub EstablecerOpciones(ByVal lOpc As List(Of IOpcionesTPVVisualizacion))

        mOpcXpagina.Clear()
        If lOpc Is Nothing Then

        Else
            If lOpc.Count = 0 Then

            Else

                Dim i As Integer
                Dim NumPag As Integer

                Me.SuspendLayout()
                'Creamos un Contenedor Opcion por cada elemento de la pagina
                'inciales deshabilitados
                For iCtl As Integer = FlowLayoutPanel1.Controls.Count - 1 To 0 Step -1
                    ' Disposing a control takes it out of the parent's Controls, so the loop walks
                    ' from the end to keep the indices valid. The Click handler is removed before
                    ' disposal so the old control no longer calls OpcionClickada.
                    Dim AuxOld As OpcionesVendingVer34 = TryCast(FlowLayoutPanel1.Controls(iCtl), OpcionesVendingVer34)
                    If AuxOld IsNot Nothing Then RemoveHandler AuxOld.Click, AddressOf OpcionClickada
                    FlowLayoutPanel1.Controls(iCtl).Dispose()
                Next
                FlowLayoutPanel1.Controls.Clear()
                ' Builds NumElementosMax hidden controls of size szplu, one per slot of a full
                ' page.
                For i = 0 To NumElementosMax - 1
                    Dim AuxOpcVen As OpcionesVendingVer34
                    AuxOpcVen = New OpcionesVendingVer34 With {.Size = szplu, .Visible = False}
                    AddHandler AuxOpcVen.Click, AddressOf OpcionClickada
                    FlowLayoutPanel1.Controls.Add(AuxOpcVen)
                Next
                Me.ResumeLayout()
                For i = 0 To lOpc.Count - 1

                    ' Integer division assigns pages: with 35 options, 0 to 15 go to page 0, 16 to
                    ' 31 to page 1 and 32 to 34 to page 2 (32\16 = 2).
                    NumPag = i \ NumElementosMax 'división entera
                    If NumPag > mOpcXpagina.Count - 1 Then
                        mOpcXpagina.Add(New List(Of IOpcionesTPVVisualizacion))
                    End If
                    mOpcXpagina(NumPag).Add(lOpc(i))

                Next
                'mOpcXPagina lista de lista con las opciones divididas por num elementos pagina
                mIndexPaginaActual = 0
                PonerPaginaIndexActual()
            End If
        End If

    End Sub

    Private Sub PonerPaginaIndexActual()
        If (mIndexPaginaActual >= mOpcXpagina.Count Or mIndexPaginaActual < 0) = False Then
            If mOpcXpagina.Count = 0 Then

            Else
                Dim i As Integer = 0
                Me.SuspendLayout()
                ' The layout follows the size of page 0 only: more than nine entries means two
                ' fixed-size columns flowing left to right, nine or fewer means one auto-sized
                ' column.
                If mOpcXpagina(0).Count > 9 Then
                    Me.FlowLayoutPanel1.AutoSize = False
                    Me.FlowLayoutPanel1.FlowDirection = Windows.Forms.FlowDirection.LeftToRight
                Else
                    Me.FlowLayoutPanel1.AutoSize = True
                    Me.FlowLayoutPanel1.FlowDirection = Windows.Forms.FlowDirection.TopDown

                End If

                For Each opc In mOpcXpagina(mIndexPaginaActual)
                    ' Page entry k is copied into pooled control k, which holds only while a page
                    ' has no more than the sixteen pooled controls.
                    CType(FlowLayoutPanel1.Controls(i), IOpcionesTPVVisualizacion).EstablecerPropiedades(CType(opc, IOpcionesTPVVisualizacion))

                    FlowLayoutPanel1.Controls(i).Visible = True
                    FlowLayoutPanel1.Controls(i).Invalidate()

                    i += 1
                Next

                ' Hides the slots not used by this page; a last page of three leaves controls 3 to
                ' 15 hidden.
                For iFC = i To Me.FlowLayoutPanel1.Controls.Count - 1
                    FlowLayoutPanel1.Controls(iFC).Visible = False
                Next
                ' Resizing happens only for page 0, so moving to a shorter page keeps the first
                ' page's panel size.
                If mIndexPaginaActual = 0 Then
                    AdaptarPantalla(i) 'el numero de elementos de la pagina actual
                End If

                Me.ResumeLayout()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Advances only when another page follows, the same condition PaginaMasHabilitado reports.
    ''' </summary>
    Public Sub PaginaMas()
        If mIndexPaginaActual + 1 <= mOpcXpagina.Count - 1 Then
            mIndexPaginaActual += 1
            PonerPaginaIndexActual()
        End If


    End Sub


    Public Sub PaginaMenos()


        If mIndexPaginaActual >= 1 Then
            mIndexPaginaActual -= 1
            PonerPaginaIndexActual()
        End If

    End Sub
    Public ReadOnly Property PaginaMasHabilitado() As Boolean
        Get
            Return mIndexPaginaActual + 1 <= mOpcXpagina.Count - 1
        End Get
    End Property

    Public ReadOnly Property PaginaMenosHabilitado() As Boolean
        Get
            Return mIndexPaginaActual > 0
        End Get
    End Property

    ''' <summary>
    ''' Walks the stored options of all pages rather than the visible controls, so rows from hidden
    ''' pages are included in input order.
    ''' </summary>
    Public Function DameDrOpcionesSeleccionadas() As List(Of DataRow)

        Dim lDr As New List(Of DataRow)

        For Each lOpc As List(Of IOpcionesTPVVisualizacion) In mOpcXpagina
            For Each opc In lOpc.FindAll(Function(x) x.Seleccionado = True)
                lDr.Add(opc.drDatos)
            Next
        Next

        Return lDr
    End Function
    Public Function DameDrOpcionesNoSeleccionadas() As List(Of DataRow)

        Dim lDr As New List(Of DataRow)
        For Each lOpc As List(Of IOpcionesTPVVisualizacion) In mOpcXpagina
            For Each opc In lOpc.FindAll(Function(x) x.Seleccionado = False)
                lDr.Add(opc.drDatos)
            Next
        Next
        Return lDr
    End Function

    Private Sub AdaptarPantalla(ByVal NumeroElementos As Integer)
        Dim height As Integer
        Dim Width As Integer

        Dim MargenXY As Integer = 12
        Dim heightElem As Integer = szplu.Height
        ' For 12 entries: 12*70/2 = 420, plus 12*12/2 = 72, even so no extra row, plus 20 gives
        ' 512 high and 2*511+30 = 1052 wide. For 13 entries: 455+78+70+20 = 623.
        If NumeroElementos > 9 Then
            height = CType(Math.Round(NumeroElementos * heightElem / 2), Integer)
            height += CType(Math.Round(NumeroElementos * MargenXY / 2), Integer) 'clearence
            If NumeroElementos Mod 2 = 1 Then
                height += heightElem
            End If
            height += 20
            Width = 2 * szplu.Width + 30
        Else
            ' For 3 entries: 3*70 + 70 + 20 = 300 high and 511+30 = 541 wide; one extra element
            ' height is always added.
            height = NumeroElementos * heightElem
            height += heightElem + 20
            Width = szplu.Width + 30
        End If
        Me.FlowLayoutPanel1.Size = New Size(Width, height)


    End Sub
#End Region


End Class
