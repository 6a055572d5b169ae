''' <summary>
''' Shows a flow panel of notice entries, one AvisoMenuGeneral per id, kept ordered by id. Notices
''' arrive as AvisoEnMenugGeneral values from an observable source subscribed through
''' ActivaSuscripcion. OnNext and OnError hop onto the control's thread and route into AgregarAviso,
''' which updates an existing entry, creates a new one, or removes it when the notice is
''' Desactivado. The subscription handle lives in Unsuscriber and is released on completion, on
''' resubscription, or when Nothing is passed. Callers can also add, remove or toggle entries
''' directly by id.
''' </summary>
Public Class ContenedorAvisosMenuGeneral
    Inherits System.Windows.Forms.FlowLayoutPanel
    Implements IObserver(Of AvisoEnMenugGeneral)
    Public Delegate Sub ClickDelegate()


    ''' <summary>
    ''' Only two states get special handling here: ErrorDetectado raises severity to Alerta, and
    ''' Desactivado removes the entry. Every other state is shown like a normal notice.
    ''' </summary>
    Public Enum enumEstados
        Creado
        Iniciado
        Parado
        ErrorDetectado
        ProcesoLeyendo
        ProcescoLecturaRealizada
        ProcesoLecturaProcesada
        Desactivado
    End Enum
    Public Enum enumMsgSeverity
        Normal
        Alerta
    End Enum
    ''' <summary>
    ''' Clone copies all five fields into a new instance, so later SetEstado calls on the source do
    ''' not change the copy.
    ''' </summary>
    Public Class AvisoEnMenugGeneral
        Implements ICloneable


        Private mEstado As enumEstados
        Private mMensaje As String
        Private mKey As String
        Private mTitulo As String
        Private mSeverity As enumMsgSeverity

        Sub New(ByVal pkey As String, ByVal pDescripcion As String)
            mKey = pkey
            mTitulo = pDescripcion

            mEstado = enumEstados.Creado
            mSeverity = enumMsgSeverity.Normal
            mMensaje = ""
        End Sub

        ''' <summary>
        ''' Severity is recomputed on every call from the new state, so leaving ErrorDetectado drops
        ''' it back to Normal.
        ''' </summary>
        Public Sub SetEstado(ByVal estado As enumEstados, ByVal Mensaje As String)
            If estado = enumEstados.ErrorDetectado Then
                mSeverity = enumMsgSeverity.Alerta
            Else
                mSeverity = enumMsgSeverity.Normal
            End If
            mEstado = estado
            mMensaje = Mensaje
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New AvisoEnMenugGeneral(mKey, mTitulo) With {.mEstado = mEstado, .mMensaje = mMensaje,
            .mSeverity = mSeverity}
        End Function

        Public ReadOnly Property Estado() As enumEstados
            Get
                Return mEstado
            End Get
        End Property
        ''' <summary>
        ''' With key "X", an ErrorDetectado notice yields "XALERTA" and any other state yields "X".
        ''' The alert and the normal notice therefore occupy separate entries, and a Desactivado
        ''' notice, being Normal, targets the plain-key entry.
        ''' </summary>
        Public ReadOnly Property KeyId() As String
            Get
                If mSeverity = enumMsgSeverity.Alerta Then
                    Return mKey & "ALERTA"
                End If
                Return mKey
            End Get
        End Property


        Public ReadOnly Property Titulo() As String
            Get
                Return mTitulo
            End Get
        End Property
        Public ReadOnly Property Mensaje() As String
            Get
                Return mMensaje
            End Get
        End Property
        Public ReadOnly Property Severity() As enumMsgSeverity
            Get
                Return mSeverity
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Handle returned by Subscribe; disposing it ends the current subscription.
    ''' </summary>
    Private Unsuscriber As IDisposable

    Public Sub New()

        ' Llamada requerida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' A Desactivado notice deletes the entry under its KeyId. Any other state creates or refreshes
    ''' that entry using Titulo as title and Mensaje as description.
    ''' </summary>
    Private Sub AgregarAviso(ByVal aviso As AvisoEnMenugGeneral)
        If aviso.Estado = enumEstados.Desactivado Then
            EliminarAviso(aviso.KeyId)


        Else
            AgregarAviso(IdAviso:=aviso.KeyId, Titulo:=aviso.Titulo, Descripcion:=aviso.Mensaje)
        End If

    End Sub
    Public Sub AgregarAviso(IdAviso As String, Titulo As String, Descripcion As String,
                Optional ByVal Visible As Boolean = True,
                        Optional ByVal functionClick As ClickDelegate = Nothing)


        ' If the id already exists, only its texts are replaced and repainted. Visibility and the
        ' click handler stay as they were.
        Dim wAviso As AvisoMenuGeneral = _buscarAviso(IdAviso)
        If wAviso IsNot Nothing Then
            wAviso.TextoDescripcion = Descripcion
            wAviso.TextoTitulo = Titulo
            wAviso.Refresh()
            Exit Sub
        End If

        ' Adding a visible entry can make a hidden panel visible, but adding a hidden one never
        ' hides the panel.
        If Visible Then
            Me.Visible = Visible
        End If

        wAviso = New AvisoMenuGeneral(IdAviso) With {.TextoTitulo = Titulo, .TextoDescripcion = Descripcion, .Visible = Visible, .RightToLeft = RightToLeft.No}

        If functionClick IsNot Nothing Then
            AddHandler wAviso.Click, Sub()
                                         functionClick()

                                     End Sub
        End If
        Me.Controls.Add(wAviso)
        ' Children are reordered by moving them, sorted by IdAviso, into a collection owned by a
        ' throwaway panel and then adding them back in that order, so the flow layout follows the
        ' id order. For example, ids "B" then "A" end up displayed as "A", "B".
        Dim wInvisible As Control.ControlCollection = New Control.ControlCollection(New FlowLayoutPanel)

        For Each aviso As AvisoMenuGeneral In From b As AvisoMenuGeneral In Controls.OfType(Of AvisoMenuGeneral)() _
                                    Order By b.IdAviso

            wInvisible.Add(aviso)
        Next
        Controls.Clear()

        For Each aviso As AvisoMenuGeneral In From b As AvisoMenuGeneral In wInvisible.OfType(Of AvisoMenuGeneral)() _
                               Order By b.IdAviso

            Controls.Add(aviso)
        Next

    End Sub

    ''' <summary>
    ''' An unknown id removes nothing and only triggers a repaint. A found entry is removed and then
    ''' disposed.
    ''' </summary>
    Public Sub EliminarAviso(IdAviso As String)
        Dim wAviso As AvisoMenuGeneral = _buscarAviso(IdAviso)
        If wAviso IsNot Nothing Then
            Controls.Remove(wAviso)
            wAviso.Dispose()


        End If
        Invalidate()
    End Sub

    ''' <summary>
    ''' If the panel is hidden, requesting Visible=True shows it even when no entry matches the id.
    ''' </summary>
    Public Sub CambiarVisibilidadAviso(IdAviso As String, Visible As Boolean)
        Dim wAviso As AvisoMenuGeneral = _buscarAviso(IdAviso)
        If wAviso IsNot Nothing Then
            wAviso.Visible = Visible

        End If
        If Not Me.Visible Then
            If Visible Then
                Me.Visible = Visible
            End If
        End If

    End Sub


    ''' <summary>
    ''' Linear scan returning the first child whose IdAviso equals the id, or Nothing if none
    ''' matches.
    ''' </summary>
    Private Function _buscarAviso(IdAviso As String) As AvisoMenuGeneral
        Dim wresult As AvisoMenuGeneral = Nothing
        For Each b As AvisoMenuGeneral In Controls
            If b.IdAviso = IdAviso Then
                wresult = b
                Exit For
            End If
        Next

        Return wresult
    End Function

    ''' <summary>
    ''' Forces a full repaint on each scroll before the base handling runs.
    ''' </summary>
    Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
        Invalidate()
        MyBase.OnScroll(se)

    End Sub

    Public Sub OnNext(value As AvisoEnMenugGeneral) Implements IObserver(Of AvisoEnMenugGeneral).OnNext
        ' Notices may come from another thread, so controls are touched only on the UI thread via
        ' BeginInvoke.
        If InvokeRequired Then
            BeginInvoke(Sub()
                            AgregarAviso(value)

                        End Sub)
        Else
            AgregarAviso(value)

        End If

    End Sub

    ''' <summary>
    ''' The exception's details are not shown. Every error writes to the same fixed "ExcepcionMsg"
    ''' entry, so repeated errors refresh that one entry.
    ''' </summary>
    Public Sub OnError([error] As Exception) Implements IObserver(Of AvisoEnMenugGeneral).OnError
        If InvokeRequired Then
            BeginInvoke(Sub()
                            AgregarAviso("ExcepcionMsg", "Error", "Excepcion En Channel")
                        End Sub)
        Else
            AgregarAviso("ExcepcionMsg", "Error", "Excepcion En Channel")
        End If


    End Sub

    ''' <summary>
    ''' On completion the stored handle is disposed and cleared, on the UI thread when called from
    ''' elsewhere.
    ''' </summary>
    Public Sub OnCompleted() Implements IObserver(Of AvisoEnMenugGeneral).OnCompleted
        If InvokeRequired Then
            BeginInvoke(Sub()
                            If Unsuscriber IsNot Nothing Then
                                Unsuscriber.Dispose()
                                Unsuscriber = Nothing
                            End If

                        End Sub)
        Else
            If Unsuscriber IsNot Nothing Then
                Unsuscriber.Dispose()
                Unsuscriber = Nothing
            End If

        End If

    End Sub
    ''' <summary>
    ''' Passing Nothing just unsubscribes. Otherwise any previous subscription is disposed before
    ''' subscribing this panel to the new source.
    ''' </summary>
    Public Sub ActivaSuscripcion(avisador As IObservable(Of AvisoEnMenugGeneral))

        If avisador Is Nothing Then
            If Unsuscriber IsNot Nothing Then
                Unsuscriber.Dispose()
                Unsuscriber = Nothing
            End If
        Else
            If Unsuscriber IsNot Nothing Then
                Unsuscriber.Dispose()
            End If
            Unsuscriber = avisador.Subscribe(Me)
        End If

    End Sub

End Class
