''' <summary>
''' Lookup button: opens zFormBuscador on the configured table and copies the chosen record's values
''' into the linked controls, value i into control i.
''' </summary>
Public Class TellaNoBotonBuscador
    Inherits Button
    'Opciones de configuración
    'Opciones para enlace
    Private CtrlEnlace(0) As Control                           'Array de controles para las asignaciones de enlace (crece según se asignan)
    Private sTablaSQL As String                                'Nombre de la tabla SQL que se va a consultar
    Private sColumnasSQL As String = "*"                       'Columnas a consultar (por defecto todas las columnas)
    Private sWhereSQL As String = ""                           'Condicion para seleccionar unos registros si es necesario (por defecto, todos)
    Private sOrderBySQL As String = ""                         'Campos por los que se ordenará la consulta si es necesario
    Private bEnlazado_A_Clave As Boolean                       'Señala si el campo al que se enlaza es un campo clave o no
    Private disposedValue As Boolean = False                   'Indica si ya se ha ejecutado el dispose() para no repetirlo
    Public Sub New()
        MyBase.New()
        ' Not selectable and no tab stop, so clicking leaves focus in the field being edited and
        ' fires no validation.
        Me.SetStyle(ControlStyles.Selectable, False)
        Me.CausesValidation = False
        Me.TabStop = False
    End Sub
    'Declaración de propiedades de configuración
    Public Property Cfg01_ControlEnlace As Control
        Get
            Return CtrlEnlace(0)
        End Get
        Set(ByVal value As Control)
            CtrlEnlace(0) = value
        End Set
    End Property
    ''' <summary>
    ''' Reading past the last slot returns Nothing. Setting past it grows the array, so setting
    ''' index 3 on one slot gives four, with 1 and 2 left as Nothing.
    ''' </summary>
    Default Public Property Cfg01_ControlEnlaceN(ByVal n As Integer) As Control
        Get
            If n <= CtrlEnlace.GetUpperBound(0) Then
                Return CtrlEnlace(n)
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Control)
            If n > CtrlEnlace.GetUpperBound(0) Then ReDim Preserve CtrlEnlace(n)
            CtrlEnlace(n) = value
        End Set
    End Property
    Public Property Cfg02_TablaSQL() As String
        Get
            Return sTablaSQL
        End Get
        Set(ByVal Value As String)
            sTablaSQL = Value
        End Set
    End Property
    Public Property Cfg03_ColumnasSQL() As String
        Get
            Return sColumnasSQL
        End Get
        Set(ByVal Value As String)
            ' A blank or whitespace-only value falls back to "*".
            If Value.Trim() = "" Then Value = "*"
            sColumnasSQL = Value
        End Set
    End Property
    Public Property Cfg04_WhereSQL() As String
        Get
            Return sWhereSQL
        End Get
        Set(ByVal Value As String)
            sWhereSQL = Value
        End Set
    End Property
    Public Property Cfg05_OrderBySQL() As String
        Get
            Return sOrderBySQL
        End Get
        Set(ByVal Value As String)
            sOrderBySQL = Value
        End Set
    End Property
    Public Property Cfg06_Enlazado_A_Clave() As Boolean
        Get
            Return bEnlazado_A_Clave
        End Get
        Set(ByVal value As Boolean)
            bEnlazado_A_Clave = value
        End Set
    End Property
    ''' <summary>
    ''' Upper bound, not count: one linked control returns 0.
    ''' </summary>
    Public Function MaxIndexEnlace() As Integer
        Return CtrlEnlace.GetUpperBound(0)
    End Function
    Public Sub ProcesoBusqueda()
        If Me.CtrlEnlace IsNot Nothing AndAlso Me.CtrlEnlace(0) IsNot Nothing Then
            ' A hidden or disabled main control blocks the search entirely.
            If Me.CtrlEnlace(0).CanFocus = False Then
                Exit Sub
            End If
            Dim Buscador As New zFormBuscador
            Try
            Buscador.EnlaceDatos(Me.sTablaSQL, Me.sColumnasSQL, Me.sWhereSQL, Me.sOrderBySQL, Me.CtrlEnlace.GetUpperBound(0))
            Dim Res As DialogResult = Buscador.ShowDialog()
            If Res = Windows.Forms.DialogResult.OK Then
                For i As Int32 = 0 To Buscador.CodSeleccionadoN.GetUpperBound(0)
                    If CtrlEnlace(i) Is Nothing Then Continue For
                    ' TellaNoLabelFormat takes the value through Value, other controls through Text.
                    If TypeOf CtrlEnlace(i) Is CapaUtil.TellaNoLabelFormat Then
                        CType(CtrlEnlace(i), CapaUtil.TellaNoLabelFormat).Value = Buscador.CodSeleccionadoN(i)
                    Else
                        CtrlEnlace(i).Text = Buscador.CodSeleccionadoN(i)
                    End If
                    ' WriteValue pushes the value to the data source now, instead of waiting for
                    ' the control's own validation.
                    If CtrlEnlace(i).DataBindings.Count > 0 Then
                        For Each binding As Binding In Me.CtrlEnlace(i).DataBindings
                            binding.WriteValue()
                        Next
                    End If
                Next
            End If
            ' Focus goes to the last linked control even when the dialog is cancelled.
            Me.CtrlEnlace(Me.CtrlEnlace.GetUpperBound(0)).Focus()
            ' Alt+Enter is sent only after an accepted key lookup, and after the focus call so
            ' that it reaches that control.
            If Res = Windows.Forms.DialogResult.OK And Me.bEnlazado_A_Clave Then My.Computer.Keyboard.SendKeys("%({ENTER})", True)
            Finally
            Buscador.Dispose()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The base raises Click first, then the search runs.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        MyBase.OnClick(e)
        Me.ProcesoBusqueda()
    End Sub
#Region " Control de liberación de recursos. "
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Resources are released only on the first call; the base Dispose runs on every call.
        If Not Me.disposedValue Then
            'Indica que si no ha sido liberado previamente se ejecuta la rutina de liberación de recursos
            '('dispose== true') y de este modo después no se vuelve a ejecutar si vuelve
            'ejecutar el dispose() desde alguna rutina de apicación (lo que no es buena práctica)
            Me.zLiberarRecursos()
        End If
        'aviso que ya ha sido liberado previamente
        Me.disposedValue = True
        'llamada al evento padre
        MyBase.Dispose(disposing)
    End Sub
    Private Sub zLiberarRecursos()
        ' Only references are dropped; the linked controls themselves are not disposed here.
        If CtrlEnlace IsNot Nothing Then
            'Dispose del array del conjunto de controles enalace
            For i As Integer = 0 To CtrlEnlace.GetUpperBound(0)
                CtrlEnlace(i) = Nothing
            Next
            CtrlEnlace = Nothing
            sTablaSQL = Nothing
            sColumnasSQL = Nothing
            sWhereSQL = Nothing
            sOrderBySQL = Nothing
        End If
    End Sub
#End Region
End Class
