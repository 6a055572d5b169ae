Imports Traducs.Traducs

<System.ComponentModel.DefaultBindingPropertyAttribute("zCaracteres")> _
Public Class PanelTexto

    ''' <summary>
    ''' Eventos a los que respondemos 
    ''' </summary> 
    ''' 
    Public Event SeccionSeleccionada(ByVal panelseccion As PanelTexto)
    Public Event ControlesModificados()

    ''' <summary>
    ''' Variables locales que contendrán el valor de las propiedades leidas utilizando ReadState
    ''' </summary> 
    ''' 
    Private m_FilaFoco As FilaTextoFlow = Nothing
    Private m_CodSeccion As Integer
    Private m_Caracteres As Integer = 1
    Private m_CaracteresExpandida As Integer = 30
    Private m_NumeroDeFilas As Integer = 2
    Private m_AutoCentrado As Boolean = True
    Private m_AvisarAlRecibirFoco As Boolean = True
    Private m_formCampoAsociado As FormCampoAsociado = Nothing
    ''' <summary>
    ''' Rows are given zero margins so they sit flush against one another in the table.
    ''' </summary>
    Private MargenZero As New Padding(0, 0, 0, 0)
    Private m_NombreCDS As String

    Private Enum enumCambioPosicion As Short
        Arriba
        Abajo
        Derecha
        Izquierda
    End Enum

    ''' <summary>
    ''' Implementación de la clase
    ''' </summary> 
    ''' 
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' The title sits at the top-left corner and the rows start 5 pixels below it.
        LabelNombreSeccion.Location = New Point(0, 0)
        PanelSeccion.Location = New Point(0, LabelNombreSeccion.Height + 5)
        TraducirFormulario()
    End Sub

    <System.ComponentModel.Bindable(True)>
    Public Property zFilas() As Integer
        Get
            Return m_NumeroDeFilas
        End Get
        Set(ByVal value As Integer)
            ' ReCalcula only runs when the count actually changes.
            If m_NumeroDeFilas <> value Then
                m_NumeroDeFilas = value
                ReCalcula()
            End If
        End Set
    End Property

    <System.ComponentModel.Bindable(True)>
    Public Property zCaracteres() As Integer
        Get
            Return m_Caracteres
        End Get
        Set(ByVal value As Integer)
            ' Zero or negative widths are ignored. Larger values are capped at 200 characters.
            If value > 0 Then
                If value > 200 Then
                    m_Caracteres = 200
                Else
                    m_Caracteres = value
                End If
                ReCalcula()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nombre que será presentado en el panel como identificador del grupo de casillas
    ''' </summary> 
    <System.ComponentModel.Bindable(True)>
    Public Property zNombreSeccion() As String
        Get
            Return LabelNombreSeccion.Text
        End Get
        Set(ByVal value As String)
            LabelNombreSeccion.Text = value
        End Set
    End Property

    <System.ComponentModel.Bindable(True)>
    Public Property zCodSeccion() As Integer
        Get
            Return m_CodSeccion
        End Get
        Set(value As Integer)
            m_CodSeccion = value
        End Set
    End Property

    Public Property zCaracteresExpandida() As Integer
        Get
            Return m_CaracteresExpandida
        End Get
        Set(ByVal value As Integer)
            ' Zero or negative widths are ignored. Larger values are capped at 199.
            If value > 0 Then
                If value > 199 Then
                    m_CaracteresExpandida = 199
                Else
                    m_CaracteresExpandida = value
                End If
                ReCalcula()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Si se especifica añadirá dinámicamente una línea de trabajo y eliminará otras si el Panel crece y sale de su límite visible
    ''' </summary> 
    Public Property zAutoCentrado() As Boolean
        Get
            Return m_AutoCentrado
        End Get
        Set(ByVal value As Boolean)
            m_AutoCentrado = value
            AutoCentrado()
        End Set
    End Property

    Public Overloads Property NombreCDS As String
        Get
            Return m_NombreCDS
        End Get
        Set(ByVal value As String)
            m_NombreCDS = value
        End Set
    End Property

    ''' <summary>
    ''' Asignamos la relación a la base de datos para el control de las casillas
    ''' </summary> 
    Public Overloads Property zFormCamposAsociados() As FormCampoAsociado
        Get
            Return m_formCampoAsociado
        End Get
        Set(ByVal value As FormCampoAsociado)
            m_formCampoAsociado = value

            'Propagamos los campos asociables a cada fila del panel
            For pos As Integer = 0 To m_NumeroDeFilas - 1
                CType(Filas.GetControlFromPosition(0, pos), FilaTextoFlow).zFormCampoAsociado = value
            Next pos

        End Set
    End Property

    ''' <summary>
    ''' Método que recalcula las líneas de la sección a tenor de los cambios que se originan 
    ''' </summary> 
    Private Sub ReCalcula()
        Me.SuspendLayout()
        Filas.SuspendLayout()

        'Creamos las líneas en las filas 
        For pos As Integer = 0 To m_NumeroDeFilas - 1
            Dim Fila As FilaTextoFlow = Nothing

            ' Existing rows are reused and only get the current settings, so changing zCaracteres
            ' keeps their content.
            Fila = Filas.GetControlFromPosition(0, pos)
            If Fila Is Nothing Then
                Fila = New FilaTextoFlow
                Fila.SuspendLayout()
                AnyadirEventos(Fila)

                Fila.Margin = MargenZero
                Fila.WrapContents = True

                'Nos adaptamos al nº de filas que hay 
                Try
                    ' The designer leaves one Percent row style, so the first row replaces it with
                    ' an Absolute one. Later rows add a style and raise RowCount so that styles
                    ' and rows stay in step.
                    If pos < Filas.RowStyles.Count Then
                        Filas.RowStyles.Item(pos) = New RowStyle(SizeType.Absolute, Fila.Size.Height)
                    Else
                        Filas.RowStyles.Add(New RowStyle(SizeType.Absolute, Fila.Size.Height))
                        Filas.RowCount += 1
                    End If
                Catch exc As ArgumentOutOfRangeException
                    Filas.RowStyles.Add(New RowStyle(SizeType.Absolute, Fila.Size.Height))
                    Filas.RowCount += 1
                End Try
                Fila.BorderStyle = BorderStyle.None
                Filas.Controls.Add(Fila, 0, pos)
                Fila.ResumeLayout(False)
            End If
            Fila.SuspendLayout()
            Fila.zCaracteres = m_Caracteres
            Fila.zCaracteresExpandida = m_CaracteresExpandida
            Fila.zCodSeccion = m_CodSeccion
            Fila.zFormCampoAsociado = m_formCampoAsociado
            Fila.ResumeLayout()

            ' Height is rows times row height plus the title and 8 pixels. Example: 2 rows of 15
            ' with a 19-pixel title give 30 + 19 + 8 = 57. Setting Size runs OnResize, which
            ' resizes the inner panel and recenters.
            Me.Size = New Size(Fila.Width + 2, m_NumeroDeFilas * Fila.Size.Height + LabelNombreSeccion.Height + 8)
        Next pos

        ' Rows past the new count are removed from the highest index down, so RemoveAt(pos) never
        ' shifts the row styles still to be visited.
        For pos As Integer = Filas.Controls.Count - 1 To m_NumeroDeFilas Step -1
            Dim Fila As FilaTextoFlow = Filas.GetControlFromPosition(0, pos)

            BorrarEventos(Fila)
            Me.Size = New Size(Fila.Width + 2, m_NumeroDeFilas * Fila.Size.Height + LabelNombreSeccion.Height + 8)
            Filas.Controls.Remove(Fila)
            Filas.RowStyles.RemoveAt(pos)
            Fila.Dispose()
            Filas.RowCount -= 1
        Next

        Filas.ResumeLayout()
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Centramos el control si la posición actual lo permite
    ''' </summary> 
    Private Sub AutoCentrado()

        'Si está activado el autocentrado y el control tiene contenedor, lo centramos en él
        If m_AutoCentrado AndAlso Not Me.Parent Is Nothing Then

            Me.SuspendLayout()

            Dim NewPos As Point = New Point

            If Me.Parent.Size.Width - Me.Size.Width < 0 Then
                NewPos.X = 0
            Else
                ' Example: a 500-wide parent and a 434-wide panel give X = 33. The division yields
                ' a Double, which is rounded to an Integer on assignment.
                NewPos.X = (Me.Parent.Size.Width - Me.Size.Width) / 2
            End If

            ' Vertical centering happens only when the panel runs past the bottom. If it is taller
            ' than the parent it is pinned at Y = 1. Otherwise its current Y is kept.
            If Me.Parent.Height - Me.Height < 0 Then
                NewPos.Y = 1
            ElseIf Me.Location.Y + Me.Height > Me.Parent.Height Then
                NewPos.Y = (Me.Parent.Size.Height - Me.Size.Height) / 2
            Else
                NewPos.Y = Me.Location.Y
            End If

            Me.Location = NewPos

            Me.ResumeLayout()
        End If

    End Sub

    ''' <summary>
    ''' Si la sección tiene foco (lo que implica que una de las filas lo tiene) generamos el evento 
    ''' </summary> 
    ''' 
    Private Sub FilaSeleccionada(ByVal fila As FilaTextoFlow)

        ' The row that loses focus is told to reset its selection before the new row becomes the
        ' focused one.
        If Not m_FilaFoco Is Nothing Then
            m_FilaFoco.SeleccionFilaActivado()
        End If

        m_FilaFoco = fila
        ' SeccionSeleccionada is raised once per activation; SeleccionPanelActivado re-arms it.
        If m_AvisarAlRecibirFoco Then
            m_AvisarAlRecibirFoco = False
            RaiseEvent SeccionSeleccionada(Me)
        End If

    End Sub

    ''' <summary>
    ''' Por comodidad añadimos eventos a las filas 
    ''' </summary> 
    Private Sub AnyadirEventos(ByVal fila As FilaTextoFlow)
        AddHandler fila.CambioFila, AddressOf CambioDeFila
        AddHandler fila.FilaSeleccionada, AddressOf FilaSeleccionada
        AddHandler fila.InsertarFila, AddressOf InsertarLinea
        AddHandler fila.SuprimirFila, AddressOf SuprimirFila
        AddHandler fila.ControlesModificados, AddressOf ControlModificado
    End Sub

    Private Sub ControlModificado()
        RaiseEvent ControlesModificados()
    End Sub

    ''' <summary>
    ''' Eliminamos eventos de alguna fila 
    ''' </summary> 
    Private Sub BorrarEventos(ByVal fila As FilaTextoFlow)
        RemoveHandler fila.CambioFila, AddressOf CambioDeFila
        RemoveHandler fila.FilaSeleccionada, AddressOf FilaSeleccionada
        RemoveHandler fila.InsertarFila, AddressOf InsertarLinea
        RemoveHandler fila.SuprimirFila, AddressOf SuprimirFila
    End Sub


    ''' <summary>
    ''' Inserta acción del evento desde la fila  
    ''' </summary> 
    Private Sub InsertarLinea(ByVal fila As FilaTextoFlow)

        Dim PosLinea As Integer = Filas.GetPositionFromControl(fila).Row
        Dim Linea As FilaTextoFlow

        Filas.SuspendLayout()

        ' The row count stays fixed: the last row is disposed and its content is lost. Every row
        ' from the insertion point down then moves one place lower.
        Filas.GetControlFromPosition(0, Filas.RowStyles.Count - 1).Dispose()

        ' Shifting runs bottom up so each target position is already free.
        For pos As Integer = Filas.RowStyles.Count - 2 To PosLinea Step -1
            Filas.SetRow(Filas.GetControlFromPosition(0, pos), pos + 1)
        Next

        Linea = New FilaTextoFlow
        Linea.SuspendLayout()
        AnyadirEventos(Linea)

        Linea.Margin = MargenZero
        Linea.WrapContents = True

        Linea.BorderStyle = BorderStyle.None
        Filas.Controls.Add(Linea, 0, PosLinea)

        Linea.zCaracteres = m_Caracteres
        Linea.zCaracteresExpandida = m_CaracteresExpandida
        Linea.zCodSeccion = m_CodSeccion
        Linea.zFormCampoAsociado = m_formCampoAsociado
        Linea.ResumeLayout()

        Filas.ResumeLayout()

        ControlModificado()

    End Sub

    ''' <summary>
    ''' Suprime la fila 
    ''' </summary> 
    Private Sub SuprimirFila(ByVal fila As FilaTextoFlow)

        Dim PosLinea As Integer = Filas.GetPositionFromControl(fila).Row
        Dim FilaFoco As Integer = fila.zIndiceElementoFoco
        Dim Linea As FilaTextoFlow

        fila.Dispose()

        ' The row count stays fixed: rows below the deleted one move up, and a blank row is added
        ' at the bottom.
        For pos As Integer = PosLinea + 1 To Filas.RowStyles.Count - 1
            Filas.SetRow(Filas.GetControlFromPosition(0, pos), pos - 1)
        Next

        Linea = New FilaTextoFlow
        Linea.SuspendLayout()
        AnyadirEventos(Linea)

        Linea.Margin = MargenZero
        Linea.WrapContents = True

        Linea.BorderStyle = BorderStyle.None
        Filas.Controls.Add(Linea, 0, Filas.RowStyles.Count - 1)

        Linea.zCaracteres = m_Caracteres
        Linea.zCaracteresExpandida = m_CaracteresExpandida
        Linea.zCodSeccion = m_CodSeccion
        Linea.zFormCampoAsociado = m_formCampoAsociado
        Linea.ResumeLayout()

        Filas.ResumeLayout()

        ' Focus goes to the row now in the deleted row's place, at the same element index.
        m_FilaFoco = Filas.GetControlFromPosition(0, PosLinea)
        m_FilaFoco.EstableceFoco(FilaFoco)

        ControlModificado()

    End Sub

    ''' <summary>
    ''' Dibuja la línea de separación
    ''' </summary> 
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The separator is drawn along the bottom edge of the title label.
        e.Graphics.DrawLine(Pens.Black, 0, LabelNombreSeccion.Height, Me.Width, LabelNombreSeccion.Height)
    End Sub

    ''' <summary>
    ''' Método que se activa cada vez que se cambia el tamaño del panel
    ''' </summary> 
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)

        ' The inner panel fills the control below the title, with 6 pixels left over.
        PanelSeccion.Size = New Size(Me.Size.Width, Me.Size.Height - LabelNombreSeccion.Height - 6)
        Filas.Size = PanelSeccion.Size
        AutoCentrado()
    End Sub

    ''' <summary>
    ''' Mostramos Menu Propiedades de la fila que tenga el foco
    ''' </summary> 
    ''' 
    Private Sub ButtonPropiedades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPropiedades.Click
        If Not m_FilaFoco Is Nothing Then
            ' m_FilaFoco may refer to a row that has already been disposed, for example the last
            ' row dropped by InsertarLinea. In that case the button does nothing.
            Try
                m_FilaFoco.MuestraMenu()
            Catch objDisposeExc As ObjectDisposedException
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Se selecciona a sí mismo para recibir modificaciones 
    ''' </summary> 
    Public Sub SeleccionPanelActivado()
        m_AvisarAlRecibirFoco = True     'Dice que emita el evento para avisar al panel 
        If Not m_FilaFoco Is Nothing Then
            m_FilaFoco.SeleccionFilaActivado()
        End If
    End Sub

    ''' <summary>
    ''' Cuando una fila cede su foco fuerzo a que sea la que lo reciba para poder invocarla 
    ''' </summary> 
    Public Sub CambioDeFila(ByVal CambioFila As FilaTextoFlow.enumCambioFila, ByVal Columna As Integer)

        If Not m_FilaFoco Is Nothing Then
            m_FilaFoco.SeleccionFilaActivado()
        End If

        Dim pos As Integer = Filas.GetPositionFromControl(m_FilaFoco).Row
        ' Any value other than Abajo moves up. At the first or last row the focus stays where it
        ' is.
        If CambioFila = FilaTextoFlow.enumCambioFila.Abajo Then
            If pos = m_NumeroDeFilas - 1 Then
                Exit Sub
            Else
                m_FilaFoco = Filas.GetControlFromPosition(0, pos + 1)
            End If
        Else
            If pos = 0 Then
                Exit Sub
            Else
                m_FilaFoco = Filas.GetControlFromPosition(0, pos - 1)
            End If
        End If

        ' Columna is passed on so the new row can place the focus at the same column.
        m_FilaFoco.EstableceFoco(Columna)

    End Sub

    ''' <summary>
    ''' Devuelve la lista de elementos de todas las filas
    ''' </summary> 
    Public Function ObtenerElementos() As List(Of zIImpresionElementos)
        Dim Elementos As New List(Of zIImpresionElementos)

        ' Elements are collected row by row, from top to bottom.
        For pos As Integer = 0 To m_NumeroDeFilas - 1
            Elementos.AddRange(DirectCast(Filas.GetControlFromPosition(0, pos), FilaTextoFlow).ObtenerElementos)
        Next
        Return Elementos

    End Function

    ''' <summary>
    ''' Inserta un nuevo elemento (color/imagen) en el array de elementos o actualiza el existente 
    ''' </summary> 
    Public Sub InsertaElemento(ByVal nuevoElemento As zIImpresionElementos)
        ' The element's zBordes.Y is used as the index of the row that receives it.
        CType((Filas.GetControlFromPosition(0, nuevoElemento.zBordes.Y)), FilaTextoFlow).insertaElemento(nuevoElemento)
    End Sub

    ''' <summary>
    ''' Borra Panel
    ''' </summary> 
    Public Sub BorrarPanel()
        'Recorro para que sea independiente del diseñador
        For Each Fila As FilaTextoFlow In Filas.Controls
            ' Only the content of each row is cleared; the number of rows is unchanged.
            Fila.BorrarFila()
        Next

    End Sub

    ''' <summary>
    ''' Devuelve el elemento que tiene el foco
    ''' </summary> 
    Public ReadOnly Property zSubControlActivo As Control
        Get
            If m_FilaFoco Is Nothing Then
                Return Nothing
            Else
                ' zIndiceElementoFoco indexes the focused row's own Controls collection.
                Return m_FilaFoco.Controls.Item(m_FilaFoco.zIndiceElementoFoco)
            End If
        End Get
    End Property

#Region "T R A D U C I R   F O R M U L A R I O"

    ' DESCRIPCION: Se traducen los elementos visuales del formulario
    Protected Overridable Sub TraducirFormulario()

        ButtonPropiedades.Text = Traduc(12409)        'Prop.
    End Sub

#End Region 'T R A D U C I R   F O R M U L A R I O

End Class
