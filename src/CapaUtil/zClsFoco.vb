' Tracks a form's editing controls in the order they are registered, moves keyboard focus among
' them, and links them to the header table of a zMantenimiento. The expected order of calls is:
' EnlazarAMto sizes the key arrays from the table's primary key, then Add and AddGrid register key
' fields first and then the rest, then AsignarFiltrosEdicion applies masks and scans the form,
' then AsignarModoEdicion enables the range for the current mode. The parallel arrays xControl,
' ColorFondo and Restric share one index, and Puntero points into them. Key handlers step Puntero
' through that index and wrap within the range allowed by the mode. Value changes reported by the
' maintenance object flow back to bound controls and associated labels.
Imports System.ComponentModel
Imports CapaUtil.zModTipos
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinTabControl


Public Class zClsFoco
    Implements IDisposable

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Background painted on the field that has focus; the colour each field had when it was
    ''' registered is kept in ColorFondo so it can be restored on leave.
    ''' </summary>
    Public ColorFoco As Color = Color.FromArgb(252, 189, 157)
    ''' <summary>
    ''' Highest index in xControl that counts as a key field. EnlazarAMto sets it to the primary key
    ''' length minus one, and AddClaveNoEditable lowers it. Key modes keep focus within
    ''' 0..MaxClaveIndice, so key controls must be registered before any other field.
    ''' </summary>
    Public MaxClaveIndice As Integer = Nothing      ' Número de controles (=indice) que forman parte de las claves (indice) 0..n
    ''' <summary>
    ''' When True, every control registered after the first starts disabled, except option sets.
    ''' </summary>
    Public DeshabilitarAlAdd As Boolean = False
    ''' <summary>
    ''' Created with a reference back to this instance; zGestionaControl registers the form's
    ''' buttons in it, and AsignarModoEdicion passes each mode change on to it.
    ''' </summary>
    Public Adc As zClsMtoControles = New zClsMtoControles(Me)   'Adc = Clase de gestión de la columna ADC | Asignaciones Dinámicas de Controles

    ''' <summary>
    ''' Overwritten by zGestionaControl with the table and columns of the finder button linked to a
    ''' key field; otherwise these defaults stand.
    ''' </summary>
    Public BuscadorClaveTablaSQL As String = ""     'Claves 
    Public BuscadorClaveColumnasSQL As String = "*"

    ''' <summary>
    ''' ControlesClave is filled in primary key column order by zAddControlClave, so
    ''' ControlesClave(k) is the control bound to ColumnasClave(k), or Nothing if no registered
    ''' control is bound to that column.
    ''' </summary>
    Public ControlesClave() As Control
    Public ColumnasClave() As String

    ''' <summary>
    ''' nControles is the number of used slots in the parallel arrays; Puntero is the index of the
    ''' field currently treated as focused.
    ''' </summary>
    Private nControles As Integer = 0
    Private Puntero As Integer = 0
    Private xControl() As Control
    ''' <summary>
    ''' Restric(n) is the restriction of xControl(n), or Nothing for an unrestricted control;
    ''' ColorFondo(n) is its resting background.
    ''' </summary>
    Private Restric() As zClsRestriccion
    Private ColorFondo() As Color

    ''' <summary>
    ''' Current mode; it decides which index range the focus helpers allow and what Enter does at
    ''' the last key field.
    ''' </summary>
    Private ModoMto As TipoModoMto ' Modo del mantenimiento
    ''' <summary>
    ''' Set while AsignarModoEdicion moves focus, so the key handlers and the Leave handler do not
    ''' react to focus changes the code itself causes.
    ''' </summary>
    Private IgnorarEventosFoco As Boolean = False

    ''' <summary>
    ''' Raised from a grid's action button; Valor and Cancel are ByRef, so a handler's changes flow
    ''' back to the grid.
    ''' </summary>
    Public Event BotonDeAccionPulsado(Identificador As String, ByRef Valor As Object, Dr As DataRow, ByRef Cancel As Boolean)
    ''' <summary>
    ''' Raised when Enter is pressed on the last key field, in any mode except xLibre, instead of
    ''' moving focus.
    ''' </summary>
    Public Event RealizarLectura()
    ''' <summary>
    ''' Raised on leave when the trimmed text differs from the text the control had on entry;
    ''' TextoInicial carries the text on entry.
    ''' </summary>
    Public Event LeaveConCambio(xCtrl As Control, TextoInicial As String)
    Public Event CambioCabecera(muTabla As String, muCampo As String, muValor As String)
    Public Event ActualizaVisualizacionErrores()

    ''' <summary>
    ''' Declared WithEvents so its header change and error events are handled below; it is set by
    ''' EnlazarAMto and replaced by AsignarFiltrosEdicion.
    ''' </summary>
    Private WithEvents zMto As zMantenimiento = Nothing     ' Referencia al mantenimiento que tiene enlazados los controles
    Private zBs As BindingSource = Nothing
    Private nUltraGrid As Integer = 0
    ''' <summary>
    ''' nUltraGrid numbers the grids in order of registration and becomes each grid's GridIndex;
    ''' nTabIndex is the next tab index handed out by zAplicarTabIndex.
    ''' </summary>
    Private nTabIndex As Integer = 0
    ''' <summary>
    ''' Only stored by AsignarModoEdicion.
    ''' </summary>
    Private PtrEnfoqueClave As Integer = 0
    ''' <summary>
    ''' Trimmed text captured on Enter and compared on Leave.
    ''' </summary>
    Private TextoInicialControl As String = ""

    ''' <summary>
    ''' Filled by the form scan: associated labels to refresh on a field change, and every bound
    ''' control found, whose bindings are re-read.
    ''' </summary>
    Private xLabelAsociado() As TellaNoLabelAsociado
    Private xCtrlEnlazado() As Control

    Public ReadOnly Property NumeroControles() As Integer
        Get
            Return nControles
        End Get
    End Property

    ''' <summary>
    ''' Index of the focused field in registration order.
    ''' </summary>
    Public ReadOnly Property IL_Indice() As Integer
        Get
            Return Puntero
        End Get
    End Property

    ''' <summary>
    ''' Moves focus to the next registered field, as Enter does.
    ''' </summary>
    Public Sub Siguiente()
        zEnfocaHaciaAdelante(Puntero + 1)
    End Sub

    ''' <summary>
    ''' Moves focus to the previous registered field, as Up does.
    ''' </summary>
    Public Sub Anterior()
        zEnfocaHaciaAtras(Puntero - 1)
    End Sub

    ''' <summary>
    ''' Clears the captured entry text, so the next Leave compares against an empty string until
    ''' another Enter records a new value.
    ''' </summary>
    Public Sub Inicializar()        'reinicia foco
        TextoInicialControl = ""
    End Sub

    Public Function ReferenciaControl(ByVal n As Integer) As Control ' Referencia Externa para el Control n
        ' An index past the last registered control, or a helper with none, returns Nothing.
        If xControl IsNot Nothing AndAlso n <= xControl.GetUpperBound(0) Then
            Return xControl(n)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the field at Puntero; it needs at least one registered control.
    ''' </summary>
    Public Function ControlActivo() As Control ' Referencia Externa para el Control activo
        Return xControl(Puntero)
    End Function

    ''' <summary>
    ''' Compares references over the used slots only and returns -1 if C is not registered.
    ''' </summary>
    Public Function IndiceControl(ByRef C As Control) As Integer ' Indice del control C en la lista de controles
        Dim Ix As Integer = -1

        For n As Integer = 0 To nControles - 1
            If xControl(n) Is C Then
                Ix = n
                Exit For
            End If
        Next
        Return Ix

    End Function

    ''' <summary>
    ''' Maps the focused field to its position in the primary key. Puntero is first clamped to the
    ''' key range, so a focused non-key field resolves to the last key field.
    ''' </summary>
    Public Function IndiceColumnaClave() As Integer 'devuelve la columna de la clave a la que corresponde el control activo

        If xControl Is Nothing Then
            Return 0
        End If

        Dim Ptr As Integer

        ' Example: Puntero 4 and MaxClaveIndice 1 give Ptr 1.
        If Puntero <= MaxClaveIndice Then
            Ptr = Puntero
        Else
            Ptr = MaxClaveIndice
        End If

        Dim C As Control = xControl(Ptr)

        ' Registration order and primary key order can differ, so the position comes from
        ' ControlesClave rather than from Ptr. If no match is found, the result is 0.
        For k = 0 To ControlesClave.GetUpperBound(0)
            If C Is ControlesClave(k) Then
                Return k
            End If
        Next
        Return 0

    End Function

    ''' <summary>
    ''' Switches between modes by enabling, colouring and focusing the key range and the data range.
    ''' Calling it again with the current mode does nothing.
    ''' </summary>
    Public Sub AsignarModoEdicion(Modo As TipoModoMto, Optional CambiarPestanya As Boolean = True) 'ajusta el foco al modo que se está trabajando

        If ModoMto = Modo Then Exit Sub

        ' Suppresses the Leave and key handling triggered by the enabling and focusing below; it
        ' is reset at the end.
        IgnorarEventosFoco = True

        ModoMto = Modo

        ' Free mode: every field is enabled, tab indexes are renumbered to registration order,
        ' colours are restored, and the first field gets focus.
        If Modo = TipoModoMto.xLibre Then
            For n As Integer = 0 To nControles - 1
                xControl(n).TabIndex = n
                zHabilitarControl(xControl(n), True)
                zPonerColorControl(xControl(n), ColorFondo(n))
            Next
            If nControles > 0 Then Me.Enfocar(xControl(0), CambiarPestanya)
        End If

        ' Key modes: Inicial starts at the first key field, while Seleccion starts at the last one
        ' so Enter there triggers a read.
        If Modo = TipoModoMto.Inicial Or Modo = TipoModoMto.Seleccion Then
            'Las claves están activadas
            For n As Integer = 0 To MaxClaveIndice
                xControl(n).TabIndex = n
                zHabilitarControl(xControl(n), True)
            Next
            If Modo = TipoModoMto.Inicial Then
                Puntero = 0
            Else
                Puntero = MaxClaveIndice
            End If
            PtrEnfoqueClave = Puntero
            '1era clave -> Habilitar, color y enfocar - Resto de controles --> deshabilitar
            Me.zEnfocaHaciaAdelante(PtrEnfoqueClave, CambiarPestanya)

            ' Data fields are disabled after the key field is focused, so focus is not left on a
            ' control that is being disabled.
            For n As Integer = MaxClaveIndice + 1 To nControles - 1
                zHabilitarControl(xControl(n), False)
                zPonerColorControl(xControl(n), ColorFondo(n))
            Next
        End If

        ' Edit mode mirrors the key modes: data fields are enabled and the first data field
        ' (MaxClaveIndice + 1) is focused before the keys are locked.
        If Modo = TipoModoMto.Edicion Then
            For n As Integer = MaxClaveIndice + 1 To nControles - 1
                xControl(n).TabIndex = n
                zHabilitarControl(xControl(n), True)
                zPonerColorControl(xControl(n), ColorFondo(n))
            Next
            Me.zEnfocaHaciaAdelante(MaxClaveIndice + 1, CambiarPestanya)

            For n As Integer = 0 To MaxClaveIndice
                zHabilitarControl(xControl(n), False)
            Next
            ' Lets the pending focus and enable messages be processed before IgnorarEventosFoco is
            ' cleared, so their Leave events are still ignored.
            Application.DoEvents()
        End If

        ' The dynamic control assignments follow the same mode change.
        Adc.ActivaModo(Modo)

        IgnorarEventosFoco = False

    End Sub

    ''' <summary>
    ''' Registers a key-bound control in ControlesClave without adding it to the focus list.
    ''' Lowering MaxClaveIndice keeps the key range matching the key fields that are actually
    ''' registered. Example: a 3-column key gives MaxClaveIndice 2; one non-editable key leaves 1,
    ''' so indices 0 and 1 are key fields. Call it after EnlazarAMto and before the editable fields.
    ''' </summary>
    Public Sub AddClaveNoEditable(C As Control)
        MaxClaveIndice -= 1
        zAddControlClave(C)
    End Sub

    ''' <summary>
    ''' Registers one editing control at the next index: it matches the control against key columns,
    ''' builds its restriction, grows the parallel arrays, records its resting colour, assigns a tab
    ''' index and hooks its key and focus events.
    ''' </summary>
    Public Sub Add(C As Control, Optional Tr As zModTipos.TipoRes = zModTipos.TipoRes.Ninguna, Optional ValorDefecto As Object = Nothing, Optional xR As zClsRestriccion = Nothing)

        ' A control that is disabled at registration is not tracked at all; its bindings are
        ' cleared so it neither shows nor writes data.
        If C.Enabled = False Then

            C.DataBindings.Clear()
            Exit Sub

        End If

        ' Key matching happens even when the restriction is empty, because it depends only on the
        ' control's first binding.
        zAddControlClave(C)

        ' A restriction is created when a type is given or when a default value needs somewhere to
        ' be stored, so a default with type Ninguna still creates one.
        If Tr <> zModTipos.TipoRes.Ninguna And xR Is Nothing Then xR = New zClsRestriccion(Tr)

        If ValorDefecto IsNot Nothing Then
            If xR Is Nothing Then xR = New zClsRestriccion(Tr)
            xR.ValorPorDefecto = ValorDefecto
        End If

        ' Arrays start empty, so the first control allocates them and each later one grows them by
        ' one slot.
        If nControles = 0 Then
            ReDim xControl(0)
            ReDim ColorFondo(0)
            ReDim Restric(0)
        Else
            ReDim Preserve xControl(nControles)
            ReDim Preserve ColorFondo(nControles)
            ReDim Preserve Restric(nControles)
        End If

        ' Runs before the colour is read, so a default white background becomes the resting colour
        ' stored in ColorFondo.
        zAsignarValoresIniciales(C)

        xControl(nControles) = C
        ' The colour read here is the one restored on each Leave and on mode changes.
        ColorFondo(nControles) = zLeerColorControl(C)
        Restric(nControles) = xR

        nControles += 1

        zAplicarTabIndex(C)

        ' Option and check controls receive arrow keys through PreviewKeyDown so that Up and Down
        ' can be claimed as input keys; every other control uses KeyDown.
        If C.GetType Is GetType(TellaNoEditorOption) Or C.GetType Is GetType(TellaNoEditorCheck) Or
           C.GetType Is GetType(UltraOptionSet) Or C.GetType Is GetType(UltraCheckEditor) Then
            AddHandler C.PreviewKeyDown, AddressOf zEvento_PreviewKeyDown
        Else
            AddHandler C.KeyDown, AddressOf zEvento_KeyDown
        End If

        AddHandler C.Enter, AddressOf zEvento_GotFocus
        AddHandler C.Leave, AddressOf zEvento_Leave
        AddHandler C.Validated, AddressOf zEvento_Validated

        ' nControles has already been incremented, so the first registered control stays enabled
        ' and later ones start disabled.
        If DeshabilitarAlAdd And nControles > 1 Then
            If C.GetType IsNot GetType(TellaNoEditorOption) Then
                If C.GetType IsNot GetType(UltraOptionSet) Then
                    C.Enabled = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Registers a grid at the next index. Its restriction is built by the grid itself, and its
    ''' GridIndex routes it to the line-level code paths. Unlike Add, it does not take part in key
    ''' matching or tab index assignment and does not hook Validated.
    ''' </summary>
    Public Sub AddGrid(C As TellaNoGrid, Optional Tr As zModTipos.TipoRes = zModTipos.TipoRes.GridEditable, Optional xR As zClsRestriccion = Nothing)

        If C.Enabled = False Then

            'Ahora ponerlo a nulo, borra el datasource de cabecera, asi que habría que poner el datamember a vacio DataMember = ""
            If C.DataSource IsNot Nothing Then
                CType(C.DataSource, BindingSource).DataMember = ""
            End If
            C.DataSource = Nothing
            C.DataBindings.Clear()

            Exit Sub

        End If

        ' Same array growth as in Add.
        If nControles = 0 Then
            ReDim xControl(0)
            ReDim ColorFondo(0)
            ReDim Restric(0)
        Else
            ReDim Preserve xControl(nControles)
            ReDim Preserve ColorFondo(nControles)
            ReDim Preserve Restric(nControles)
        End If

        xControl(nControles) = C
        ColorFondo(nControles) = zLeerColorControl(C)
        ' The grid keeps its own restriction, initialised with the focus colour; the same object
        ' is stored in Restric.
        C.RestricIni(ColorFoco, Tr, xR)
        ' A GridIndex of 0 or higher marks the restriction as belonging to a grid in
        ' zExtraerInfoRestricBD and zActivaFiltrosRestriccion.
        C.Restric.GridIndex = nUltraGrid

        Restric(nControles) = C.Restric
        nControles += 1
        nUltraGrid += 1

        AddHandler C.KeyDown, AddressOf zEvento_KeyDown
        AddHandler C.Enter, AddressOf zEvento_GotFocus
        AddHandler C.Leave, AddressOf zEvento_Leave
        AddHandler C.Bdp_BotonDeAccionPulsado, AddressOf zEvento_TellaNoGrid_BotonAccionPulsado

        ' Same rule as Add: only the first registered control keeps its enabled state.
        If DeshabilitarAlAdd And nControles > 1 Then C.Enabled = False

    End Sub

    Public Sub AddGridR(C As TellaNoGrid, Key As String, Optional Tr As zModTipos.TipoRes = zModTipos.TipoRes.Ninguna, Optional ValorDefecto As Object = Nothing, Optional xR As zClsRestriccion = Nothing)
        AddGridR(0, C, Key, Tr, ValorDefecto, xR)
    End Sub

    ''' <summary>
    ''' Sets a column restriction on a band of a grid that is already registered; for an
    ''' unregistered grid it does nothing. The overload above uses band 0.
    ''' </summary>
    Public Sub AddGridR(Banda As Integer, C As TellaNoGrid, Key As String, Optional Tr As zModTipos.TipoRes = zModTipos.TipoRes.Ninguna, Optional ValorDefecto As Object = Nothing, Optional xR As zClsRestriccion = Nothing)
        If IndiceControl(C) >= 0 Then
            C.RestricCol(Banda, Key, Tr, ValorDefecto, xR)
        End If
    End Sub

    Private Sub AddTabControl(C As TabControl)
        AddHandler C.SelectedIndexChanged, AddressOf zEvento_SelectedIndexChanged
    End Sub

    Private Sub AddTabUltra(C As UltraTabControl)
        AddHandler C.SelectedTabChanged, AddressOf zEvento_SelectedTabChanged
    End Sub

    Public Sub EnfocarActivo(Optional CambiarPestanya As Boolean = True)
        Dim C As Control = xControl(Puntero)
        Enfocar(C, CambiarPestanya)
    End Sub

    ''' <summary>
    ''' Focuses the current key field: if focus is past the key range, it returns to the last key
    ''' field.
    ''' </summary>
    Public Sub EnfocarClave(Optional CambiarPestanya As Boolean = True)
        Dim Ptr As Integer
        Dim C As Control

        If Puntero <= MaxClaveIndice Then
            Ptr = Puntero
        Else
            Ptr = MaxClaveIndice
        End If
        C = xControl(Ptr)
        Enfocar(C, CambiarPestanya)
    End Sub

    ''' <summary>
    ''' Selects every tab page that contains C and then focuses C. It returns False when C cannot
    ''' take focus, so the stepping helpers move on to the next field.
    ''' </summary>
    Public Function Enfocar(C As Control, Optional CambiarPestanya As Boolean = True) As Boolean

        'Controla las pestañas. Recorre los objetos padre de C, por si contiene uno tabcontrol, si esta inhabilitado y tienes que cambiar de pestaña no lo hace

        Dim Padre As Control
        Dim Tp As TabPage
        Dim Uc As UltraTabControl
        Dim Up As UltraTabPageControl

        Padre = C.Parent

        ' The walk runs only when CambiarPestanya is True. The tab change handlers call with
        ' False, so refocusing after a tab change does not switch tabs again.
        Do While Padre IsNot Nothing And CambiarPestanya = True
            If Padre.GetType Is GetType(TabPage) Then

                Tp = Padre
                CType(Padre.Parent, TabControl).SelectedTab = Tp
            End If
            If Padre.GetType Is GetType(UltraTabPageControl) Then

                Up = Padre
                Uc = Padre.Parent
                ' A disabled page or hidden tab makes the field unreachable, and False is returned
                ' before any focus attempt.
                If Up.Enabled And Up.Tab.Visible Then

                    Uc.SelectedTab = Up.Tab
                Else
                    Return False
                End If
            End If
            Padre = Padre.Parent
        Loop

        If C.CanFocus = False Then Return False

        ' If C already has focus, Focus raises no Enter event, so the focus colour and Puntero are
        ' applied directly through zDibujaEnfoque.
        If C.Focused = False AndAlso C.ContainsFocus = False Then
            Try
                C.Focus()
                Application.DoEvents()
            Catch ex As Exception
                'Puede no dar el foco si está inhabilitado
            End Try
        Else
            'Si ya está enfocada -> No genera evento. Lo dibuja directamente
            zDibujaEnfoque(C)
        End If

        ' True is returned even if Focus threw, because the exception is swallowed above.
        Return True

    End Function

    ''' <summary>
    ''' Commits a control: for grids it ends cell editing, then fills the configured default when
    ''' the value is empty, and, if asked, writes each binding back to its data source. Without an
    ''' argument it acts on the focused field.
    ''' </summary>
    Public Sub ValidarControl(Optional C As Control = Nothing, Optional VisualizarCambios As Boolean = True) 'escribe el valor en la tabla

        If C Is Nothing Then C = ControlActivo()

        ' Exact type match, so only TellaNoGrid itself takes this branch.
        If C.GetType Is GetType(TellaNoGrid) Then

            'Fuerza la salida del modo edición. Esto validará la celda activa
            'Sin embargo, si ésta no está editando, no cambia nada.

            'Los grids nunca sufren una validación real, sino que se van guardando sobre la marcha con la pérdida/reasignación de foco.
            ' Vamos que siempre están validados. Si se opta por operar con ellos en modo validación igual hay que plantear mantenerlos
            ' guardados localmente (array interno del grid), y volcarlo al DataTable al ejecutarse la validación.

            'Pero... en este caso, la idea es simular que sobre los grid también se puede actuar con un solo dataset general

            Dim MiIxverendor As TellaNoGrid = C
            If MiIxverendor.ActiveCell IsNot Nothing AndAlso MiIxverendor.ActiveCell.IsInEditMode Then
                MiIxverendor.PerformAction(UltraGridAction.ExitEditMode)
            End If


        End If

        ' The default is applied before the binding write, so an empty field is written with its
        ' default value.
        zControlaValorPorDefecto(C)

        ' VisualizarCambios writes the control's value to the header, as ValidarControlClave does for the key.
        If VisualizarCambios Then
            For Each B As Binding In C.DataBindings
                B.WriteValue()
            Next
        End If

    End Sub

    ''' <summary>
    ''' For a grid, ends cell editing and then undoes the row; for any other control it does
    ''' nothing.
    ''' </summary>
    Public Sub CancelarControl(Optional C As Control = Nothing)
        If C Is Nothing Then C = ControlActivo()
        If C.GetType Is GetType(TellaNoGrid) Then
            Dim MiIxverendor As TellaNoGrid = C

            If MiIxverendor.ActiveCell IsNot Nothing AndAlso MiIxverendor.ActiveCell.IsInEditMode Then
                MiIxverendor.PerformAction(UltraGridAction.ExitEditMode)
            End If

            'Cancela la fila o grupo de filas en el que nos encontramos.
            MiIxverendor.PerformAction(UltraGridAction.UndoRow)

            Application.DoEvents()

        End If
    End Sub

    ''' <summary>
    ''' Applies the default and always writes every binding, unlike ValidarControl where the write
    ''' is optional.
    ''' </summary>
    Public Sub ValidarControlClave(Optional C As Control = Nothing) 'escribe el valor en la cabecera
        If C Is Nothing Then C = ControlActivo()

        zControlaValorPorDefecto(C)

        If C.DataBindings.Count > 0 Then

            For Each B As Binding In C.DataBindings
                B.WriteValue()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Applies defaults to every field that has a restriction, without writing bindings. Fields
    ''' without a restriction are skipped, and those have no default to apply anyway.
    ''' </summary>
    Public Sub ValidarMantenimiento()

        For n As Integer = 0 To nControles - 1
            'VisualizarCambios = false -> Que no me actualice el objeto Zmto.Cab. Esto, cuando tengamos ya todos los valores cargados
            If Restric(n) IsNot Nothing Then ValidarControl(xControl(n), False)
        Next

    End Sub

    ''' <summary>
    ''' Reads the primary key of the header table, sizes ControlesClave and ColumnasClave to it, and
    ''' sets the key range. Example: a 2-column key gives n 1, so MaxClaveIndice is 1 and two key
    ''' controls are still to be matched.
    ''' </summary>
    Public Sub EnlazarAMto(Mto As zMantenimiento)

        Dim n As Integer

        zMto = Mto

        n = zMto.Cab.PrimaryKey.GetUpperBound(0)
        ReDim ControlesClave(n)
        ReDim ColumnasClave(n)
        For k As Integer = 0 To n
            ColumnasClave(k) = zMto.Cab.PrimaryKey(k).ColumnName
        Next
        ' Later key-mode focus wraps at this index, so it must be set before the mode is assigned.
        MaxClaveIndice = (n)

        ' zAddControlClave decrements this for each key column that finds its control and stops
        ' matching when it reaches zero.
        nControlesClaveNoEnlazados = (n + 1)

    End Sub

    ''' <summary>
    ''' Number of key columns still without a bound control.
    ''' </summary>
    Private nControlesClaveNoEnlazados As Integer

    ''' <summary>
    ''' Prepares the registered fields for editing. With a maintenance object, each field's
    ''' restriction is synchronised with the header column or child table it is bound to. The masks
    ''' and lengths from those restrictions are then applied, and the form is scanned for buttons,
    ''' labels, tabs and bound controls.
    ''' </summary>
    Public Sub AsignarFiltrosEdicion(xForm As Form, Optional Mto As zMantenimiento = Nothing, Optional Bs As BindingSource = Nothing)

        Dim Tabla As String = ""

        If Mto IsNot Nothing Then Tabla = Mto.Cab.TableName

        ' Replaces the maintenance object set by EnlazarAMto, with Nothing when Mto is omitted.
        zMto = Mto
        zBs = Bs

        ' The database pass needs the header table name, so it runs only when a maintenance object
        ' was given.
        If Tabla <> "" Then
            For n As Integer = 0 To nControles - 1
                zExtraerInfoRestricBD(xControl(n), Restric(n), Tabla)
            Next
        End If

        ' Runs after the database pass, so restrictions created there are applied too.
        For n As Integer = 0 To nControles - 1
            zActivaFiltrosRestriccion(xControl(n), Restric(n))
        Next

        'Rastrea los controles del formulario recursivamente
        If xForm IsNot Nothing Then
            ' The scan covers nested containers and looks at every control, not only the
            ' registered ones.
            If xForm.Controls IsNot Nothing Then zRastreaControlesRecursivamente(xForm.Controls)
        End If

    End Sub

    ''' <summary>
    ''' Re-applies the restriction of one registered control, for example after its restriction has
    ''' changed. An unregistered control is ignored.
    ''' </summary>
    Public Sub ReasignarFiltrosEdicion(C As Control)

        For n As Integer = 0 To nControles - 1
            If C Is xControl(n) Then
                zActivaFiltrosRestriccion(xControl(n), Restric(n))
                Exit Sub
            End If
        Next
    End Sub

    Public Function LeerStringControl(C As Control) As String
        Return zClsString.StringDeObjeto(LeerValorControl(C))
    End Function

    ''' <summary>
    ''' Returns one value per control, in the same order, read with the same rules as
    ''' LeerValorControl.
    ''' </summary>
    Public Function LeerValorControles(C() As Control) As Object()
        Dim n As Integer
        Dim V(C.GetUpperBound(0)) As Object

        For n = 0 To C.GetUpperBound(0)
            V(n) = LeerValorControl(C(n))
        Next
        Return V
    End Function

    ''' <summary>
    ''' Values come in primary key column order; a slot with no bound control yields Nothing.
    ''' </summary>
    Public Function ValoresClave() As Object() 'Lee una lista de controles y los valores de estos 
        Return LeerValorControles(ControlesClave)
    End Function

    Public Function RestriccionDeControl(C As Control) As zClsRestriccion
        For n As Integer = 0 To nControles - 1
            If C Is xControl(n) Then
                Return Restric(n)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Sets Text on as many controls as there are values, whichever array is shorter. Example: 3
    ''' controls and 2 values set only the first two.
    ''' </summary>
    Public Sub AsignarValorControles(C() As Control, V() As Object)

        Dim n As Integer
        Dim m As Integer

        n = C.GetUpperBound(0)
        m = V.GetUpperBound(0)
        If m < n Then
            n = m
        End If

        For C1 As Integer = 0 To n
            C(C1).Text = zClsString.StringDeObjeto(V(C1))
        Next

    End Sub

    ''' <summary>
    ''' Reads a control's value by its exact runtime type; subclasses and unlisted types fall
    ''' through to Text. Colour editors return their ColorOle integer, and a check control in the
    ''' indeterminate state returns Nothing.
    ''' </summary>
    Public Function LeerValorControl(C As Control) As Object 'lee el valor de un terminal tipo control

        Dim V As Object

        ' A Nothing control, such as an unfilled ControlesClave slot, reads as Nothing.
        If C Is Nothing Then Return Nothing

        If C.GetType Is GetType(TellaNoEditorNumerico) Then
            V = CType(C, TellaNoEditorNumerico).Value
        ElseIf C.GetType Is GetType(TellaNoEditorTexto) Then
            V = CType(C, TellaNoEditorTexto).Value
        ElseIf C.GetType Is GetType(TellaNoEditorCodigo) Then
            V = CType(C, TellaNoEditorCodigo).Value
        ElseIf C.GetType Is GetType(TellaNoEditorCombo) Then
            V = CType(C, TellaNoEditorCombo).Value
        ElseIf C.GetType Is GetType(TellaNoEditorFecha) Then
            V = CType(C, TellaNoEditorFecha).Value
        ElseIf C.GetType Is GetType(TellaNoEditorOption) Then
            V = CType(C, TellaNoEditorOption).Value
        ElseIf C.GetType Is GetType(TellaNoEditorColor) Then
            V = CType(C, TellaNoEditorColor).ColorOle
        ElseIf C.GetType Is GetType(UltraTextEditor) Then
            V = CType(C, UltraTextEditor).Value
        ElseIf C.GetType Is GetType(UltraMaskedEdit) Then
            V = CType(C, UltraMaskedEdit).Value
        ElseIf C.GetType Is GetType(UltraDateTimeEditor) Then
            V = CType(C, UltraDateTimeEditor).Value
        ElseIf C.GetType Is GetType(DateTimePicker) Then
            V = CType(C, DateTimePicker).Value
        ElseIf C.GetType Is GetType(UltraOptionSet) Then
            V = CType(C, UltraOptionSet).Value
        ElseIf C.GetType Is GetType(UltraColorPicker) Then
            V = CType(C, UltraColorPicker).ColorOle
        ElseIf C.GetType Is GetType(UltraCheckEditor) Then
            ' The three check types share the same rule: indeterminate means no value, otherwise
            ' the Boolean.
            If CType(C, UltraCheckEditor).CheckState = CheckState.Indeterminate Then
                V = Nothing
            Else
                V = CType(C, UltraCheckEditor).Checked
            End If
        ElseIf C.GetType Is GetType(TellaNoEditorCheck) Then
            If CType(C, TellaNoEditorCheck).CheckState = CheckState.Indeterminate Then
                V = Nothing
            Else
                V = CType(C, TellaNoEditorCheck).Checked
            End If
        ElseIf C.GetType Is GetType(CheckBox) Then
            If CType(C, CheckBox).CheckState = CheckState.Indeterminate Then
                V = Nothing
            Else
                V = CType(C, CheckBox).Checked
            End If
        Else
            V = C.Text
        End If
        Return V

    End Function

    ''' <summary>
    ''' Sets a control's value. A bound control is changed through the first row of the header
    ''' table, and the change reaches the screen through the table's change event. An unbound
    ''' control is set by its exact type using VB conversions, which throw when V cannot be
    ''' converted.
    ''' </summary>
    Public Sub AsignarValorControl(C As Control, V As Object, Optional RefrescoVisualiz As Boolean = True)  'vuelca un valor sobre un terminal tipo control

        'Asignar valor interactuando con el DataBinding
        If C.DataBindings.Count > 0 Then
            ' Writing to the row rather than to the control keeps the table as the single source;
            ' the refresh comes back through zMto_CambioCabecera.
            zDataTableAsignarValor(C, V)
            Exit Sub
        End If

        ' Each type is tested independently; an unlisted type is left unchanged.
        If C.GetType Is GetType(TellaNoEditorNumerico) Then
            CType(C, TellaNoEditorNumerico).Value = CDec(V)
        End If
        If C.GetType Is GetType(TellaNoEditorTexto) Then
            CType(C, TellaNoEditorTexto).Text = CStr(V)
        End If
        If C.GetType Is GetType(TellaNoEditorCodigo) Then
            CType(C, TellaNoEditorCodigo).Text = CStr(V)
        End If
        If C.GetType Is GetType(TellaNoEditorFecha) Then
            CType(C, TellaNoEditorFecha).Value = V
        End If
        If C.GetType Is GetType(TellaNoEditorOption) Then
            CType(C, TellaNoEditorOption).Value = V
        End If
        If C.GetType Is GetType(TellaNoEditorCombo) Then
            CType(C, TellaNoEditorCombo).Value = V
        End If
        If C.GetType Is GetType(TellaNoEditorCheck) Then
            CType(C, TellaNoEditorCheck).Checked = CBool(V)
        End If
        If C.GetType Is GetType(TellaNoEditorColor) Then
            CType(C, TellaNoEditorColor).ColorOle = CInt(V)
        End If
        If C.GetType Is GetType(TextBox) Then
            CType(C, TextBox).Text = CStr(V)
        End If
        If C.GetType Is GetType(DateTimePicker) Then
            CType(C, DateTimePicker).Value = CDate(V)
        End If
        If C.GetType Is GetType(UltraTextEditor) Then
            CType(C, UltraTextEditor).Value = V
        End If
        If C.GetType Is GetType(UltraMaskedEdit) Then
            CType(C, UltraMaskedEdit).Value = V
        End If
        If C.GetType Is GetType(UltraDateTimeEditor) Then
            CType(C, UltraDateTimeEditor).Value = V
        End If
        If C.GetType Is GetType(UltraOptionSet) Then
            CType(C, UltraOptionSet).Value = V
        End If
        If C.GetType Is GetType(UltraColorPicker) Then
            CType(C, UltraColorPicker).ColorOle = CInt(V)
        End If
        If C.GetType Is GetType(UltraCheckEditor) Then
            CType(C, UltraCheckEditor).Checked = CBool(V)
        End If
        If C.GetType Is GetType(CheckBox) Then
            CType(C, CheckBox).Checked = CBool(V)
        End If

    End Sub

#Region "Rutinas de enlazado y gestión con bases de datos MEMTABLE"

    ''' <summary>
    ''' Returns the registered focus controls whose first binding is to sCampo; other bindings on a
    ''' control are not checked.
    ''' </summary>
    Public Function DameListaControlesAsociadosAColumna(sCampo As String) As List(Of Control)

        Dim mList As List(Of Control)
        Dim sExpresion As String
        mList = New List(Of Control)

        For Each MiCtrl As Control In xControl
            If MiCtrl.DataBindings.Count > 0 Then
                sExpresion = MiCtrl.DataBindings(0).BindingMemberInfo.BindingMember
                If sCampo = sExpresion Then
                    mList.Add(MiCtrl)
                End If
            End If
        Next
        Return mList
    End Function

    ''' <summary>
    ''' Finds the key column that a control's first binding points to and stores the control in the
    ''' matching slot of ControlesClave. Example: key columns {A, B} and a control bound to B go
    ''' into slot 1. It does nothing before EnlazarAMto or once every key column has a control.
    ''' </summary>
    Private Sub zAddControlClave(C As Control)
        If nControlesClaveNoEnlazados > 0 Then

            If C IsNot Nothing AndAlso ColumnasClave IsNot Nothing Then

                If C.DataBindings.Count > 0 Then

                    Dim str As String = C.DataBindings(0).BindingMemberInfo.BindingMember

                    For n = 0 To ColumnasClave.GetUpperBound(0)

                        ' The loop does not stop at a match, but each name is compared against
                        ' every key column.
                        If str = ColumnasClave(n) Then
                            ControlesClave(n) = C
                            nControlesClaveNoEnlazados -= 1
                            If TypeOf C Is TellaNoEditorCodigo Then
                                CType(C, TellaNoEditorCodigo).Cfg18_BuscarEnlazado_A_Clave = True
                            End If
                        End If
                    Next
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Focuses the first focusable field at or after Ptr, wrapping within the range allowed by the
    ''' mode, and stores the result in Puntero.
    ''' </summary>
    Private Sub zEnfocaHaciaAdelante(Ptr As Integer, Optional CambiarPestanya As Boolean = True)
        Dim n As Integer = Ptr
        Dim Primera As Boolean = True
        Dim EnfocadoOK As Boolean

        Do
            Select Case ModoMto
                Case TipoModoMto.Inicial, TipoModoMto.Seleccion

                    ' In key modes, stepping past the last key field wraps to 0. Example: with
                    ' MaxClaveIndice 1, Down from index 1 wraps to 0.
                    If Ptr > MaxClaveIndice Then Ptr = 0

                Case TipoModoMto.Edicion                                    'En modo edición, la clave ya está rellena

                    ' Example: MaxClaveIndice 1 and 5 fields. Moving forward from index 4 gives
                    ' Ptr 5, which wraps to 2, the first data field.
                    If Ptr > nControles - 1 Then Ptr = MaxClaveIndice + 1

                Case TipoModoMto.xLibre                                     'Libre, todo accesible

                    If Ptr > nControles - 1 Then Ptr = 0

            End Select
            ' n remembers the start after wrapping, so a full lap can be detected.
            If Primera Then n = Ptr                                 'Inicio ya ajustado al rango

            EnfocadoOK = Enfocar(xControl(Ptr), CambiarPestanya)

            ' When a field cannot be focused, the next one is tried. Example: in edit mode with
            ' fields 2 to 4 all unfocusable, starting at 2 the search goes 2, 3, 4 and then wraps
            ' to 2, which equals n, so it stops with Puntero 2.
            If EnfocadoOK = False Then
                If Primera = False Then
                    If Ptr = n Then Exit Do                             'Evitar loops
                End If
                Primera = False
                Ptr += 1
            End If

        Loop Until EnfocadoOK = True

        ' After a full unsuccessful lap, Puntero is left on the starting field.
        Puntero = Ptr
    End Sub

    ''' <summary>
    ''' Mirror of zEnfocaHaciaAdelante that steps downwards and wraps to the top of the allowed
    ''' range.
    ''' </summary>
    Private Sub zEnfocaHaciaAtras(Ptr As Integer, Optional CambiarPestanya As Boolean = True)
        Dim n As Integer = Ptr
        Dim Primera As Boolean = True
        Dim EnfocadoOK As Boolean

        Do

            Select Case ModoMto
                Case TipoModoMto.Inicial, TipoModoMto.Seleccion

                    If Ptr < 0 Then Ptr = MaxClaveIndice

                Case TipoModoMto.Edicion

                    ' Example: MaxClaveIndice 1 and 5 fields. Up from field 2 gives Ptr 1, which
                    ' is below the data range and wraps to 4.
                    If Ptr < MaxClaveIndice + 1 Then Ptr = nControles - 1

                Case TipoModoMto.xLibre
                    If Ptr < 0 Then Ptr = nControles - 1
            End Select
            If Primera Then n = Ptr                                 'Inicio ya ajustado al rango

            EnfocadoOK = Enfocar(xControl(Ptr), CambiarPestanya)

            If EnfocadoOK = False Then
                If Primera = False Then
                    If Ptr = n Then Exit Do                             'Evitar loops
                End If
                Primera = False
                Ptr -= 1
            End If

        Loop Until EnfocadoOK = True

        Puntero = Ptr

    End Sub

    ''' <summary>
    ''' Copies column information from the database into a field's restriction. A grid synchronises
    ''' with the child table behind its binding member. A header field uses the header column named
    ''' by its first binding and gets a new restriction if it had none, stored back through the
    ''' ByRef parameter into Restric.
    ''' </summary>
    Private Sub zExtraerInfoRestricBD(C As Control, ByRef R As zClsRestriccion, Tabla As String)

        Dim cd As String
        Dim Ud As TellaNoGrid
        Dim xTabla As String
        Dim xDc As DataColumn = Nothing

        ' Only grids have a restriction with GridIndex >= 0 here; this is set in AddGrid.
        If R IsNot Nothing AndAlso R.GridIndex >= 0 Then

            Ud = C
            If Ud.DataSource IsNot Nothing Then

                ' The grid's data member is translated into a child table name; when no table is
                ' found, nothing is synchronised.
                xTabla = zMto.NombreTablaHijo(CType(Ud.DataSource, BindingSource).DataMember)

                If xTabla <> "" Then
                    Ud.RestricSintronizarConTabla(xTabla)
                End If

            End If

        Else

            If C.DataBindings.Count > 0 Then

                ' The column comes from zMto.Cab, so this relies on AsignarFiltrosEdicion having
                ' received a maintenance object.
                cd = C.DataBindings(0).BindingMemberInfo.BindingMember

                xDc = zMto.Cab.Columns(cd)

                ' Unbound header fields keep a Nothing restriction and are skipped by later
                ' passes.
                If R Is Nothing Then
                    'Crear Restricción
                    R = New zClsRestriccion

                    R.InfoBD_Asignar(Tabla, cd, xDc)
                Else
                    R.InfoBD_Sincronizar(Tabla, cd, xDc)
                End If


            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Fills a registered field with its restriction's default when its current value counts as
    ''' empty. Grids additionally apply their own per-line defaults. Unregistered controls are
    ''' ignored.
    ''' </summary>
    Private Sub zControlaValorPorDefecto(C As Control)

        Dim Indice As Integer

        Indice = IndiceControl(C)
        If Indice >= 0 Then

            If C.GetType Is GetType(TellaNoGrid) Then
                CType(C, TellaNoGrid).ControlaValoresPorDefectoDeLinea()
            End If

            If Restric(Indice) IsNot Nothing Then

                If Restric(Indice).ValorPorDefecto IsNot Nothing Then

                    Dim V As Object = LeerValorControl(C)

                    ' Empty means Nothing, DBNull, an empty string or the minimum date; any other
                    ' type is never treated as empty.
                    If V Is Nothing OrElse V.GetType Is GetType(DBNull) Then

                        AsignarValorControl(C, Restric(Indice).ValorPorDefecto, False)

                    ElseIf V.GetType Is GetType(String) Then

                        ' Only an exactly empty string counts; text made only of spaces is kept.
                        If CType(V, String) = "" Then
                            AsignarValorControl(C, Restric(Indice).ValorPorDefecto, False)
                        End If

                    ElseIf V.GetType Is GetType(DateTime) Then

                        ' The minimum date counts as empty only when the default is a different
                        ' date, so a default equal to the minimum date is not written over itself.
                        If CType(V, DateTime) = zSQL.FechaMinima AndAlso CType(Restric(Indice).ValorPorDefecto, DateTime) <> zSQL.FechaMinima Then
                            AsignarValorControl(C, Restric(Indice).ValorPorDefecto, False)
                        End If

                    End If

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Marks Sender as the current field: Puntero follows it and it gets the focus colour.
    ''' </summary>
    Private Sub zDibujaEnfoque(Sender As Control)
        Puntero = IndiceControl(Sender)
        zPonerColorControl(Sender, ColorFoco)
    End Sub

    ''' <summary>
    ''' The local Puntero hides the field, so leaving a control restores its colour without moving
    ''' the current index.
    ''' </summary>
    Private Sub zDibujaDesenfoque(Sender As Control)
        Dim Puntero As Integer

        Puntero = IndiceControl(Sender)
        zPonerColorControl(Sender, ColorFondo(Puntero))
    End Sub

    ' --- Rutinas de gestión de los eventos generados por los controles ---------------------
    Private Sub zEvento_GotFocus(sender As Object, e As EventArgs)

        ' Only enabled controls record the entry text and take the focus colour.
        Dim xCtrl As Control = CType(sender, Control)

        If xCtrl.Enabled = True Then
            If xCtrl.Text IsNot Nothing Then TextoInicialControl = xCtrl.Text.Trim Else TextoInicialControl = ""
            zDibujaEnfoque(xCtrl)
        End If
    End Sub

    ''' <summary>
    ''' On leave, the default is filled and a text change is reported before the resting colour is
    ''' restored.
    ''' </summary>
    Private Sub zEvento_Leave(sender As Object, e As EventArgs)
        Dim xCtrl As Control = CType(sender, Control)

        If xCtrl.Enabled = True Then
            ' During a mode switch, defaults and change events are skipped, but the colour is
            ' still restored.
            If IgnorarEventosFoco = False Then
                zControlaValorPorDefecto(xCtrl)
                ' Both sides are trimmed, so changes only in surrounding spaces are not reported.
                If xCtrl.Text IsNot Nothing AndAlso TextoInicialControl <> xCtrl.Text.Trim Then
                    RaiseEvent LeaveConCambio(xCtrl, TextoInicialControl)
                End If
            End If
            zDibujaDesenfoque(xCtrl)
        End If

    End Sub

    ''' <summary>
    ''' Re-reads every binding from the data source after validation, so the control shows the value
    ''' as it was stored.
    ''' </summary>
    Private Sub zEvento_Validated(sender As Object, e As EventArgs)
        'Realizar un ReadValue para que se sincronice en el programa sin necesidad de validarlo. 

        Dim xCtrl As Control = CType(sender, Control)

        If xCtrl.Enabled = True Then
            If xCtrl.DataBindings.Count > 0 Then
                For Each xBind As Binding In xCtrl.DataBindings
                    xBind.ReadValue()
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles arrow and Enter keys for option and check controls. Within an option set, Up and
    ''' Down only leave the control from the first or last item. Example: with 3 items, Down on item
    ''' 1 stays inside, while Down on item 2 moves to the next field.
    ''' </summary>
    Private Sub zEvento_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)

        If IgnorarEventosFoco Then Exit Sub
        If nControles = 0 Then Exit Sub             'Ignorar eventos en caso de no haber controles añadidos

        ' The check is on the exact type of the sender.
        If sender.GetType Is GetType(UltraOptionSet) Then
            If (e.KeyCode = Keys.Up AndAlso CType(sender, UltraOptionSet).FocusedIndex <> 0) OrElse
               (e.KeyCode = Keys.Down AndAlso CType(sender, UltraOptionSet).FocusedIndex <> CType(sender, UltraOptionSet).Items.Count - 1) Then
                Exit Sub
            End If
        End If
        If sender.GetType Is GetType(TellaNoEditorOption) Then
            If (e.KeyCode = Keys.Up AndAlso CType(sender, TellaNoEditorOption).FocusedIndex <> 0) OrElse
               (e.KeyCode = Keys.Down AndAlso CType(sender, TellaNoEditorOption).FocusedIndex <> CType(sender, TellaNoEditorOption).Items.Count - 1) Then
                Exit Sub
            End If
        End If

        ' Marking Up and Down as input keys makes them reach the control as key events.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            e.IsInputKey = True
        End If

        ' Every key goes on to navigation; keys other than Enter, Up and Down are ignored there.
        zGestionFocoKeyUpDown(e.KeyCode)

    End Sub

    ''' <summary>
    ''' Handles arrow and Enter keys for all other registered controls. Per-type rules first decide
    ''' whether the control keeps the key and whether its own key press is suppressed; navigation
    ''' then runs unless a mode switch is in progress or nothing is registered.
    ''' </summary>
    Private Sub zEvento_KeyDown(sender As Object, e As KeyEventArgs)

        ' A key that was already suppressed is neither handled nor navigated.
        If e.SuppressKeyPress = True Then Exit Sub

        ' Masked and numeric editors would otherwise use Up and Down themselves; the suppression
        ' stops that while the key still drives navigation below.
        If (sender.GetType Is GetType(UltraMaskedEdit) AndAlso (e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down)) Then
            e.SuppressKeyPress = True
        End If

        If (sender.GetType Is GetType(TellaNoEditorNumerico) AndAlso (e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down)) Then
            e.SuppressKeyPress = True
        End If

        ' An open code list keeps all three keys for moving between items; a closed one is kept
        ' from opening on Up or Down.
        If sender.GetType Is GetType(TellaNoEditorCodigo) Then
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
                If CType(sender, TellaNoEditorCodigo).IsDroppedDown = True Then
                    'En estos casos, nos aseguramos que deje desplazarse arriba/abajo en los items del dropdownlist
                    Exit Sub
                Else
                    If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                        'Si está cerrado e intenta abrirse, no se puede
                        e.SuppressKeyPress = True
                    End If
                End If
            End If
        End If

        ' A combo keeps Up and Down only while its list is open; otherwise they move between
        ' fields.
        If sender.GetType Is GetType(TellaNoEditorCombo) Then
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                If Not CType(sender, TellaNoEditorCombo).Editor Is Nothing Then
                    If CType(sender, TellaNoEditorCombo).Editor.IsDroppedDown = True Then
                        'En estos casos, nos aseguramos que deje desplazarse arriba/abajo en los items del dropdownlist
                        Exit Sub
                    End If
                End If
                e.SuppressKeyPress = True
            End If
        End If

        ' A multiline text editor keeps Up, Down and Enter while the caret is inside the text with
        ' no selection. With a selection or the caret at position 0, the key is suppressed and
        ' moves focus instead.
        If sender.GetType Is GetType(TellaNoEditorTexto) Then
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
                Dim x As TellaNoEditorTexto = CType(sender, TellaNoEditorTexto)
                If x.Multiline Then
                    If x.SelectionLength = 0 AndAlso x.SelectionStart > 0 Then
                        'Cuando en el caso del edittext multi-linea se deja pulsada la tecla down, arriba o enter para desplazarse, 
                        'pasa al siguiente desenfocando el control el editText y perdiendose el texto que se esta escribiendo
                        'con este if, se controla que si el control multi-linea tiene texto pueda subir y bajar con las teclas pulsadas y 
                        'cuando no haya texto a su alrededor se pueda saltar al siguente o anterior control
                        Exit Sub
                    Else
                        e.SuppressKeyPress = True
                    End If
                End If
            End If
        End If


        ' These checks come after the per-type rules, so keys are still suppressed while a mode
        ' switch is in progress.
        If IgnorarEventosFoco Then Exit Sub
        If nControles = 0 Then Exit Sub             'Ignorar eventos en caso de no haber controles añadidos

        ' A plain DataGridView keeps bare Up and Down for its rows; only Ctrl with Up or Down
        ' moves between fields.
        If sender.GetType Is GetType(DataGridView) Then
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                If e.Control = False Then Exit Sub
                e.SuppressKeyPress = True
            End If

        End If

        ' A TellaNoGrid moves focus only when it reports that it may.
        If sender.GetType IsNot GetType(TellaNoGrid) Then
            zGestionFocoKeyUpDown(e.KeyCode)
        Else
            If CType(sender, TellaNoGrid).PuedoMoverFoco = True Then
                zGestionFocoKeyUpDown(e.KeyCode)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enter on the last key field asks for a read instead of moving; otherwise Enter and Down step
    ''' forward and Up steps back. Example: MaxClaveIndice 1 and Puntero 1 raise RealizarLectura,
    ''' while Puntero 0 moves to field 1.
    ''' </summary>
    Private Sub zGestionFocoKeyUpDown(Tecla As Keys)

        ' In xLibre there is no read; Enter always steps forward.
        If Tecla = Keys.Enter AndAlso ModoMto <> TipoModoMto.xLibre AndAlso Puntero = MaxClaveIndice Then    'Llegó al final de la clave pulsando ENTER -> Realiza Lectura
            RaiseEvent RealizarLectura()
        Else
            If Tecla = Keys.Enter Or Tecla = Keys.Down Then zEnfocaHaciaAdelante(Puntero + 1)
            If Tecla = Keys.Up Then zEnfocaHaciaAtras(Puntero - 1)
        End If

    End Sub

    ''' <summary>
    ''' After the user changes tab, focus returns to the current field without switching tabs again,
    ''' which would otherwise undo the user's choice.
    ''' </summary>
    Private Sub zEvento_SelectedIndexChanged(sender As Object, e As EventArgs)
        Enfocar(xControl(Puntero), False)
    End Sub

    Private Sub zEvento_SelectedTabChanged(sender As Object, e As SelectedTabChangedEventArgs)
        Enfocar(xControl(Puntero), False)
    End Sub

    ''' <summary>
    ''' Passes a grid's button event on to the owner, with the ByRef arguments passed through.
    ''' </summary>
    Private Sub zEvento_TellaNoGrid_BotonAccionPulsado(Identificador As String, ByRef Valor As Object, Dr As DataRow, ByRef Cancel As Boolean)
        RaiseEvent BotonDeAccionPulsado(Identificador, Valor, Dr, Cancel)

    End Sub

    ' --- Rutinas de control de color, enfoque, tab index, stack de objetos, etc. --------------------
    Private Sub zAplicarTabIndex(C As Control)

        ' Parents are handled first, so containers get lower tab indexes than the fields inside
        ' them. Only an index at or below the counter is raised. Example: with a counter of 1, a
        ' control at tab index 0 gets 1 and the counter becomes 2; a control already at 5 keeps
        ' its index.
        If C.Parent IsNot Nothing Then zAplicarTabIndex(C.Parent)

        If C.TabIndex <= nTabIndex Then
            C.TabIndex = nTabIndex
            nTabIndex += 1
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables one field with per-type handling; grids are never disabled, only locked.
    ''' </summary>
    Private Sub zHabilitarControl(C As Control, Habilitar As Boolean)
        If Habilitar = False AndAlso C.GetType() Is GetType(TellaNoGrid) Then
            Dim MiIxverendor As TellaNoGrid = C
            If MiIxverendor.ActiveCell IsNot Nothing AndAlso MiIxverendor.ActiveCell.IsInEditMode Then
                MiIxverendor.PerformAction(UltraGridAction.ExitEditMode)
            End If
        End If
        ' Lets pending messages be processed before an option set's state changes.
        If C.GetType Is GetType(TellaNoEditorOption) OrElse C.GetType Is GetType(UltraOptionSet) Then 'limpiar las option set al deshabilitar
            Application.DoEvents()
        End If

        ' On enabling, a DateTimePicker whose bound value is empty gets its text cleared instead
        ' of showing a date.
        If Habilitar AndAlso C.GetType Is GetType(DateTimePicker) Then  'Para resolver el problema datetimepicker
            Dim V As Object = zDataTableLeerValor(C)
            If V Is Nothing OrElse V.GetType Is GetType(DBNull) Then
                CType(C, DateTimePicker).Text = ""
            End If
        End If

        ' A locked grid stays enabled, so it can still be focused and scrolled.
        If C.GetType Is GetType(TellaNoGrid) Then
            CType(C, TellaNoGrid).BloquearEdicion = Not Habilitar
            C.Enabled = True
        Else
            C.Enabled = Habilitar
        End If


    End Sub

    ''' <summary>
    ''' Applies a field's restriction, using GridIndex to choose between grid lines and header
    ''' fields; a field without a restriction is left as it is.
    ''' </summary>
    Private Sub zActivaFiltrosRestriccion(C As Control, R As zClsRestriccion)

        If R IsNot Nothing Then

            If R.GridIndex >= 0 Then
                zActivaFiltrosRestriccionLinea(C, R)
            Else
                zActivaFiltrosRestriccionCabecera(C, R)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Grids apply their own filters; R is not used here.
    ''' </summary>
    Private Sub zActivaFiltrosRestriccionLinea(C As Control, R As zClsRestriccion)
        Dim MiIxverendor As TellaNoGrid = C

        MiIxverendor.RestricActivaFiltros("")

    End Sub

    ''' <summary>
    ''' Sets input limits by exact type: maximum length for text editors, masks and alignment for
    ''' masked and numeric editors, and display formats for date editors.
    ''' </summary>
    Private Sub zActivaFiltrosRestriccionCabecera(C As Control, R As zClsRestriccion)
        If C.GetType Is GetType(TextBox) Then

            CType(C, TextBox).MaxLength = R.MaxLength

        ElseIf C.GetType Is GetType(TellaNoEditorTexto) Then

            ' Only this editor checks for a non-negative length before assigning it.
            If R.MaxLength >= 0 Then
                CType(C, TellaNoEditorTexto).MaxLength = R.MaxLength
            End If

        ElseIf C.GetType Is GetType(TellaNoEditorCodigo) Then

            CType(C, TellaNoEditorCodigo).MaxLength = R.MaxLength

        ElseIf C.GetType Is GetType(UltraTextEditor) Then

            CType(C, UltraTextEditor).MaxLength = R.MaxLength
        ElseIf C.GetType Is GetType(UltraMaskedEdit) Then

            Dim xd As UltraMaskedEdit

            xd = CType(C, UltraMaskedEdit)

            ' Masked editors take their mask from the restriction. Right-aligned ones keep
            ' literals both on display and in the data, and text is not trimmed.
            xd.EditAs = EditAsType.DataTypeMask
            xd.InputMask = R.MascaraEdicionInfragistics(False)
            xd.PromptChar = R.PrompChar

            If R.TieneAlineadoDerecha Then
                xd.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                xd.DisplayMode = MaskMode.IncludeLiterals
                xd.DataMode = MaskMode.IncludeLiterals
                xd.Appearance.TextTrimming = Infragistics.Win.TextTrimming.None  'no me hace puntos de elision
            End If

        ElseIf C.GetType Is GetType(TellaNoEditorNumerico) Then
            Dim xd As TellaNoEditorNumerico

            xd = CType(C, TellaNoEditorNumerico)

            xd.MaskDisplayMode = MaskMode.IncludeLiterals
            xd.MaskClipMode = MaskMode.IncludeLiterals

            xd.MaskInput = R.MascaraEdicionInfragistics(False)
            xd.PromptChar = R.PrompChar

            If R.TieneAlineadoDerecha Then
                xd.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                xd.Appearance.TextTrimming = Infragistics.Win.TextTrimming.None

            End If

        ElseIf C.GetType Is GetType(DateTimePicker) Then

            Dim xd As DateTimePicker

            xd = CType(C, DateTimePicker)

            ' The custom format follows the restriction's date display type.
            xd.Format = DateTimePickerFormat.Custom
            xd.CustomFormat = zFecha.FormatoEdicion(R.MostrarFechaComo, False)

        ElseIf C.GetType Is GetType(UltraDateTimeEditor) OrElse C.GetType Is GetType(TellaNoEditorFecha) Then

            Dim xd As UltraDateTimeEditor

            ' TellaNoEditorFecha goes through this cast, so it must be an UltraDateTimeEditor.
            xd = CType(C, UltraDateTimeEditor)
            xd.MaskInput = R.MascaraEdicionInfragistics(False)

            ' Time-only formats show spin buttons instead of the calendar drop-down.
            If R.MostrarFechaComo = zFecha.TipoFecha.HoraMin Or R.MostrarFechaComo = zFecha.TipoFecha.HoraMinSec Or R.MostrarFechaComo = zFecha.TipoFecha.MinSec Then
                xd.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
                xd.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
            End If
            xd = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Writes V to the header's first row, in the column named by the control's first binding; with
    ''' no maintenance object or no rows, nothing is written.
    ''' </summary>
    Private Sub zDataTableAsignarValor(C As Control, V As Object)

        If C.DataBindings.Count <= 0 Then Exit Sub

        Dim ColumnName As String = C.DataBindings(0).BindingMemberInfo.BindingMember

        If zMto IsNot Nothing Then
            If zMto.Cab.Rows.Count > 0 Then
                Try
                    ' Any exception raised by the assignment is ignored.
                    zMto.Cab.Rows(0)(ColumnName) = V
                Catch ex As Exception

                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the same cell that zDataTableAsignarValor writes; it returns Nothing when the control
    ''' is unbound, no rows or maintenance object exist, or the read throws.
    ''' </summary>
    Private Function zDataTableLeerValor(C As Control) As Object

        If C.DataBindings.Count > 0 Then

            Dim ColumnName As String = C.DataBindings(0).BindingMemberInfo.BindingMember

            If zMto IsNot Nothing Then
                If zMto.Cab.Rows.Count > 0 Then
                    Try
                        Return zMto.Cab.Rows(0)(ColumnName)
                    Catch ex As Exception
                    End Try
                End If
            End If
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Paints a background by exact type, using Appearance on editors that have one. A grid gets
    ''' only its 3D border base colour; any other type uses BackColor.
    ''' </summary>
    Private Sub zPonerColorControl(C As Control, kolor As Color)

        If C.GetType Is GetType(TellaNoEditorNumerico) Then
            CType(C, TellaNoEditorNumerico).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(TellaNoEditorCodigo) Then
            CType(C, TellaNoEditorCodigo).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(TellaNoEditorFecha) Then
            CType(C, TellaNoEditorFecha).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(TellaNoEditorOption) Then
            CType(C, TellaNoEditorOption).BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(TellaNoEditorCheck) Then
            CType(C, TellaNoEditorCheck).BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(TellaNoEditorColor) Then
            CType(C, TellaNoEditorColor).Appearance.BackColor = kolor
            Return
        End If

        ' Must stay in step with zLeerColorControl, whose value is restored here on leave.
        If C.GetType Is GetType(TellaNoGrid) Then
            CType(C, TellaNoGrid).DisplayLayout.Appearance.BorderColor3DBase = kolor
            Return
        End If

        If C.GetType Is GetType(UltraDateTimeEditor) Then
            CType(C, UltraDateTimeEditor).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(UltraMaskedEdit) Then
            CType(C, UltraMaskedEdit).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(UltraTextEditor) Then
            CType(C, UltraTextEditor).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(UltraOptionSet) Then
            CType(C, UltraOptionSet).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(UltraCheckEditor) Then
            CType(C, UltraCheckEditor).Appearance.BackColor = kolor
            Return
        End If

        If C.GetType Is GetType(UltraColorPicker) Then
            CType(C, UltraColorPicker).Appearance.BackColor = kolor
            Return
        End If

        C.BackColor = kolor

    End Sub

    ''' <summary>
    ''' Reads the same property that zPonerColorControl paints, so the colour stored at registration
    ''' is the one restored later.
    ''' </summary>
    Private Function zLeerColorControl(C As Control) As Color
        If C.GetType Is GetType(TellaNoEditorNumerico) Then
            Return CType(C, TellaNoEditorNumerico).Appearance.BackColor
        End If
        If C.GetType Is GetType(TellaNoEditorCodigo) Then
            Return CType(C, TellaNoEditorCodigo).Appearance.BackColor
        End If
        If C.GetType Is GetType(TellaNoEditorFecha) Then
            Return CType(C, TellaNoEditorFecha).Appearance.BackColor
        End If
        If C.GetType Is GetType(TellaNoEditorOption) Then
            Return CType(C, TellaNoEditorOption).BackColor
        End If
        If C.GetType Is GetType(TellaNoEditorCheck) Then
            Return CType(C, TellaNoEditorCheck).BackColor
        End If
        If C.GetType Is GetType(TellaNoEditorColor) Then
            Return CType(C, TellaNoEditorColor).Appearance.BackColor
        End If

        ' For grids, the border base colour stands in for the background.
        If C.GetType Is GetType(TellaNoGrid) Then
            Return CType(C, TellaNoGrid).DisplayLayout.Appearance.BorderColor3DBase
        End If

        If C.GetType Is GetType(UltraDateTimeEditor) Then
            Return CType(C, UltraDateTimeEditor).Appearance.BackColor
        End If
        If C.GetType Is GetType(UltraMaskedEdit) Then
            Return CType(C, UltraMaskedEdit).Appearance.BackColor
        End If
        If C.GetType Is GetType(UltraTextEditor) Then
            Return CType(C, UltraTextEditor).Appearance.BackColor
        End If
        If C.GetType Is GetType(UltraOptionSet) Then
            Return CType(C, UltraOptionSet).Appearance.BackColor
        End If
        If C.GetType Is GetType(UltraCheckEditor) Then
            Return CType(C, UltraCheckEditor).Appearance.BackColor
        End If
        If C.GetType Is GetType(UltraColorPicker) Then
            Return CType(C, UltraColorPicker).Appearance.BackColor
        End If
        Return C.BackColor
    End Function

    ''' <summary>
    ''' Gives editors with an unset background (ARGB value 0) a white background, both enabled and
    ''' disabled, before their resting colour is recorded.
    ''' </summary>
    Private Sub zAsignarValoresIniciales(C As Control)

        If C.GetType Is GetType(UltraDateTimeEditor) Then
            With CType(C, UltraDateTimeEditor).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
            End With
        End If

        If C.GetType Is GetType(UltraMaskedEdit) Then
            With CType(C, UltraMaskedEdit).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
            End With
        End If

        If C.GetType Is GetType(UltraTextEditor) Then
            With CType(C, UltraTextEditor).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
            End With
        End If

        If C.GetType Is GetType(UltraColorPicker) Then
            With CType(C, UltraColorPicker).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
                If C.DataBindings.Count > 0 Then
                    ' LeerValorControl reads colour pickers through ColorOle, so a picker bound to
                    ' another property gets a message box at registration.
                    If C.DataBindings(0).PropertyName <> "ColorOle" Then
                        zInterCU.MessageBoxOk("UltraColorPicker: " & C.Name & " -> Cambiar DataBindings a <ColorOle>", zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                End If
            End With
        End If

        If C.GetType Is GetType(UltraOptionSet) Then
            With CType(C, UltraOptionSet).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
            End With
        End If

        If C.GetType Is GetType(UltraCheckEditor) Then
            With CType(C, UltraCheckEditor).Appearance
                If .BackColor.ToArgb = 0 Then .BackColor = Color.White
                If .BackColorDisabled.ToArgb = 0 Then .BackColorDisabled = Color.White
            End With
        End If

    End Sub


    '-------------- Zmto (Datatable) Actualización visualización y eventos

    Private Sub zMto_CambioCabecera(muTabla As String, muCampo As String, muValor As String) Handles zMto.CambioCabecera
        ' Forwards the header change, then refreshes everything bound to the changed field.
        RaiseEvent CambioCabecera(muTabla, muCampo, muValor)
        zActualizaVisualizacion(muCampo)
    End Sub

    Private Sub zMto_ActualizaVisualizacionErrores() Handles zMto.ActualizaVisualizacionErrores
        RaiseEvent ActualizaVisualizacionErrores()
    End Sub

    Private Sub zActualizaVisualizacion(muCampo As String)
        zRealizaActualizacionBinding(muCampo)                                   'Realizar el Read de todos los controles enlazados al campo que ha cambiado
        zRealizaActualizacionLabelsAsociados(muCampo)                           'Lo mismo con los labels asociados, que tb utilizan DataBinding
    End Sub

    ''' <summary>
    ''' Keeps a control found by the form scan so its bindings can be re-read when the header
    ''' changes.
    ''' </summary>
    Private Sub AddCtrlEnlazado(C As Control)       'Mantener la referencia de controles enlazados para gestionar su actualización
        Dim Ix As Integer
        Dim AutomaticoPorReadBruto As Boolean

        If xCtrlEnlazado Is Nothing Then
            Ix = 0
            ReDim xCtrlEnlazado(0)
        Else
            Ix = xCtrlEnlazado.GetUpperBound(0) + 1
            ReDim Preserve xCtrlEnlazado(Ix)
        End If

        xCtrlEnlazado(Ix) = C       'Nuevo Bind | Enlazado de Controles

        ' Display-only types get DataSourceUpdateMode.Never, so they read from the source but
        ' never write back.
        If C.GetType Is GetType(zPLU) Then AutomaticoPorReadBruto = True
        If C.GetType Is GetType(Label) Then AutomaticoPorReadBruto = True
        If C.GetType Is GetType(TellaNoLabelFormat) Then AutomaticoPorReadBruto = True

        If AutomaticoPorReadBruto Then
            For n As Integer = 0 To C.DataBindings.Count - 1
                C.DataBindings(n).DataSourceUpdateMode = DataSourceUpdateMode.Never
            Next
        End If
    End Sub

    ''' <summary>
    ''' Re-reads every binding, on any tracked control, whose member is the changed field; an empty
    ''' field name refreshes nothing here.
    ''' </summary>
    Private Sub zRealizaActualizacionBinding(muCampo As String) 'Realizar Read para TODOS los controles enlazados al campo
        If muCampo <> "" Then
            If xCtrlEnlazado IsNot Nothing Then
                For Each C As Control In xCtrlEnlazado
                    If C.DataBindings.Count > 0 Then
                        For Each B As Binding In C.DataBindings
                            If B.BindingMemberInfo.BindingMember = muCampo Then
                                B.ReadValue()
                            End If
                        Next
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only labels that are enabled during the scan are tracked.
    ''' </summary>
    Private Sub AddLabelAsociado(C As TellaNoLabelAsociado)        ' Usar C.Enabled = True/False para activar / desativar controles asociados
        Dim n As Integer

        If C.Enabled = False Then Exit Sub

        If xLabelAsociado Is Nothing Then
            n = 0
            ReDim xLabelAsociado(0)
        Else
            n = xLabelAsociado.GetUpperBound(0) + 1
            ReDim Preserve xLabelAsociado(n)
        End If
        xLabelAsociado(n) = C
    End Sub

    ''' <summary>
    ''' Refreshes associated labels: an empty field name refreshes all of them, otherwise only those
    ''' linked to a registered control bound to that field.
    ''' </summary>
    Private Sub zRealizaActualizacionLabelsAsociados(muCampo As String) 'Realizar Read para TODOS los controles asociados al campo
        Dim aFoco As List(Of Control)
        If xLabelAsociado IsNot Nothing Then

            If muCampo = "" Then
                For Each Lx As TellaNoLabelAsociado In xLabelAsociado
                    Lx.RealizarLectura()
                Next
            Else
                ' The lookup goes through the registered focus controls, so a label linked to an
                ' unregistered control is not refreshed by a field change.
                aFoco = DameListaControlesAsociadosAColumna(muCampo)
                If aFoco IsNot Nothing Then

                    For Each xFoco As Control In aFoco
                        For Each Lx As TellaNoLabelAsociado In xLabelAsociado
                            If Lx.Cfg01_ControlEnlace Is xFoco Then
                                Lx.RealizarLectura()
                            End If
                        Next
                    Next

                End If

            End If

        End If
    End Sub
    '-------------- Fin Zmto (Datatable) Actualización visualización y eventos
    '----------------------------------------------------------------

    'Algoritmo de recorrido recursivo por todos los controles de un formulario
    Private Sub zRastreaControlesRecursivamente(cc As Control.ControlCollection)
        ' The depth-first walk handles each parent before its children.
        For Each ctrl As Control In cc
            zGestionaControl(ctrl)
            If ctrl.Controls.Count > 0 Then zRastreaControlesRecursivamente(ctrl.Controls)
        Next
    End Sub

    ''' <summary>
    ''' Sorts each scanned control by exact type: buttons go to Adc, labels and tab controls are
    ''' tracked, and every bound control is kept for refreshes.
    ''' </summary>
    Private Sub zGestionaControl(Ctrl As Control)

        If Ctrl.GetType Is GetType(TellaNoBotonBuscador) Then
            'Si el buscador está enlazado a un control de la clave, se registra de forma fija como buscador de la clave
            Dim IndiceEnlace As Integer

            With CType(Ctrl, TellaNoBotonBuscador)
                ' The finder's linked control at MaxIndexEnlace decides whether it belongs to the
                ' key.
                IndiceEnlace = IndiceControl(.Cfg01_ControlEnlaceN(.MaxIndexEnlace))
            End With

            ' A link into the key range makes this the key finder: its table and columns replace
            ' the defaults, it is registered with Adc under the key flags and marked as linked to
            ' the key.
            If IndiceEnlace >= 0 And IndiceEnlace <= MaxClaveIndice Then

                With CType(Ctrl, TellaNoBotonBuscador)
                    BuscadorClaveTablaSQL = .Cfg02_TablaSQL
                    BuscadorClaveColumnasSQL = .Cfg03_ColumnasSQL
                End With

                ' Key finders and other buttons are registered with different flag sets.
                Adc.Add(Ctrl, True, True, False)

                CType(Ctrl, TellaNoBotonBuscador).Cfg06_Enlazado_A_Clave = True

            Else

                Adc.Add(Ctrl, False, False, True)

            End If
        End If

        If Ctrl.GetType Is GetType(TellaNoBotonMto) Then
            Adc.Add(Ctrl, False, False, True)
        End If

        ' A click button already registered, for example as the key finder, is not added twice.
        If Ctrl.GetType Is GetType(TellaNoBotonClick) Then
            If Not Adc.Contiene(Ctrl) Then Adc.Add(Ctrl, False, False, True)         'No registrar boton click sobre buscador de clave (porque ya queda registrado)
        End If

        If Ctrl.GetType Is GetType(TellaNoLabelAsociado) Then AddLabelAsociado(CType(Ctrl, TellaNoLabelAsociado))        ' label asociado
        If Ctrl.GetType Is GetType(TabControl) Then AddTabControl(CType(Ctrl, TabControl))
        If Ctrl.GetType Is GetType(UltraTabControl) Then AddTabUltra(CType(Ctrl, UltraTabControl))
        If Ctrl.GetType Is GetType(TellaNoPestanya) Then AddTabUltra(CType(Ctrl, TellaNoPestanya))

        ' Any bound control, registered or not, is tracked for binding refreshes.
        If Ctrl.DataBindings.Count > 0 Then AddCtrlEnlazado(Ctrl)        'Mantener una referencia para realizar actualizaciones de estado

    End Sub


#Region "IDisposable Support"
    ' Este código se añade para implementar correctamente el patrón descartable.

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Resources are released only on the first call; later calls only set the flag again.
        If Not Me.disposedValue Then
            zLiberarRecursos()      ' liberar los recursos propios
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic agrega este código para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Disposes the helper and the restrictions, then drops every reference to controls and data so
    ''' the form and table can be collected.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Dim n As Integer

        If Adc IsNot Nothing Then
            Adc.Dispose()
            Adc = Nothing
        End If

        ' Grid restrictions are the objects owned by the grids, so disposing them here also
        ' affects those grids.
        If Restric IsNot Nothing Then
            For n = 0 To Restric.GetUpperBound(0)
                If Restric(n) IsNot Nothing Then
                    Restric(n).Dispose()
                    Restric(n) = Nothing
                End If
            Next
            Restric = Nothing
        End If

        ' The control references are cleared, but the handlers attached in Add and AddGrid stay on
        ' the controls.
        If xControl IsNot Nothing Then
            For n = 0 To xControl.GetUpperBound(0)
                xControl(n) = Nothing
            Next
        End If
        xControl = Nothing

        If xLabelAsociado IsNot Nothing Then
            For n = 0 To xLabelAsociado.GetUpperBound(0)
                xLabelAsociado(n) = Nothing
            Next
        End If
        xLabelAsociado = Nothing

        If xCtrlEnlazado IsNot Nothing Then
            For n = 0 To xCtrlEnlazado.GetUpperBound(0)
                xCtrlEnlazado(n) = Nothing
            Next
        End If
        xCtrlEnlazado = Nothing

        If ControlesClave IsNot Nothing Then
            For n = 0 To ControlesClave.GetUpperBound(0)
                ControlesClave(n) = Nothing
            Next
            ControlesClave = Nothing
        End If

        If ColumnasClave IsNot Nothing Then
            For n = 0 To ColumnasClave.GetUpperBound(0)
                ColumnasClave(n) = Nothing
            Next
            ColumnasClave = Nothing
        End If

        zMto = Nothing
        zBs = Nothing

    End Sub

#End Region

End Class
