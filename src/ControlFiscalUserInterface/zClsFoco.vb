' Manages keyboard focus for an ordered set of form controls. Add registers each enabled control
' in parallel arrays, saving its original back color, assigning tab order and hooking key and
' focus events. On Enter a control is painted with ColorFoco and Puntero tracks it; on Leave its
' saved color comes back. Pressing Return moves focus to the next registered control that can take
' it, wrapping to the first and selecting any enclosing TabPage. Dispose detaches the handlers
' that Add attached.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing

Public Class zClsFoco
    Implements IDisposable

    Public ColorFoco As Color = Color.FromArgb(&HFC, &HBD, &H9D)
    ''' <summary>
    ''' xControl and ColorFondo are parallel arrays indexed alike, nControles is their used length,
    ''' and Puntero is the index of the control that last got focus.
    ''' </summary>
    Private nControles As Integer = 0
    Private Puntero As Integer = 0
    Private xControl As Control()
    Private ColorFondo As Color()
    ''' <summary>
    ''' Set while AsignarModoEdicion refocuses controls, so the key handlers do nothing during that
    ''' pass.
    ''' </summary>
    Private IgnorarEventosFoco As Boolean = False
    Private PtrEnfoqueClave As Integer = 0
    Private TextoInicialControl As String = ""
    Private nControlesClaveNoEnlazados As Integer
    Public Sub Inicializar()
        TextoInicialControl = ""
    End Sub
    Public ReadOnly Property NumeroControles() As Integer
        Get
            Return nControles
        End Get
    End Property
    ''' <summary>
    ''' An index past the last slot gives Nothing rather than an exception.
    ''' </summary>
    Public Function ReferenciaControl(ByVal n As Integer) As Control
        If xControl IsNot Nothing AndAlso n <= xControl.GetUpperBound(0) Then
            Return xControl(n)
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Requires at least one prior Add, because xControl stays Nothing until then.
    ''' </summary>
    Public Function ControlActivo() As Control
        Return xControl(Puntero)
    End Function
    ''' <summary>
    ''' Linear search by reference; gives -1 when the control was never registered.
    ''' </summary>
    Public Function IndiceControl(ByRef C As Control) As Integer
        Dim i As Integer
        Dim Indice As Integer = -1
        For i = 0 To nControles - 1
            If xControl(i) Is C Then
                Indice = i
                Exit For
            End If
        Next
        Return Indice
    End Function

    ''' <summary>
    ''' Next tab index to hand out; zAplicarTabIndex shares it across every control and ancestor it
    ''' visits.
    ''' </summary>
    Private nTabIndex As Integer = 0
    ''' <summary>
    ''' Renumbers TabIndex in registration order, re-enables each control, restores its saved color
    ''' and focuses the first one.
    ''' </summary>
    Public Sub AsignarModoEdicion(Optional ByVal CambiarPestanya As Boolean = True)
        Dim i As Integer
        IgnorarEventosFoco = True
        For i = 0 To nControles - 1
            xControl(i).TabIndex = i
            zHabilitarControl(xControl(i), True)
            zPonerColorControl(xControl(i), ColorFondo(i))
        Next
        If nControles > 0 Then Enfocar(xControl(0), CambiarPestanya)
        IgnorarEventosFoco = False
    End Sub

    ''' <summary>
    ''' Disabled controls are not registered, so adding A, disabled B and C leaves xControl = {A,
    ''' C}, and B only loses its data bindings.
    ''' </summary>
    Public Sub Add(ByVal C As Control)
        If C.Enabled = False Then
            C.DataBindings.Clear()

            Return
        End If
        If nControles = 0 Then
            ReDim xControl(0)
            xControl(0) = C
            ReDim ColorFondo(0)
            ColorFondo(0) = zLeerColorControl(C)
        Else
            ' Each Add grows both arrays by one slot, keeping them the same length.
            ReDim Preserve xControl(nControles)
            xControl(nControles) = C
            ReDim Preserve ColorFondo(nControles)
            ColorFondo(nControles) = zLeerColorControl(C)
        End If
        nControles += 1
        zAplicarTabIndex(C)

        ' The test matches the exact CheckBox type only, so a subclass of CheckBox is hooked
        ' through KeyDown instead.
        If C.GetType Is GetType(CheckBox) Then
            AddHandler C.PreviewKeyDown, AddressOf zEvento_PreviewKeyDown
        Else
            AddHandler C.KeyDown, AddressOf zEvento_KeyDown
        End If

        AddHandler C.Enter, AddressOf zEvento_GotFocus
        AddHandler C.Leave, AddressOf zEvento_Leave
    End Sub
    ''' <summary>
    ''' Refocuses the current control without switching tabs when the selected tab changes.
    ''' </summary>
    Private Sub AddTabControl(ByVal C As TabControl)
        AddHandler CType(C, TabControl).SelectedIndexChanged, AddressOf zEvento_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Any exception, such as an out-of-range Puntero, is swallowed.
    ''' </summary>
    Public Sub EnfocarActivo(Optional ByVal CambiarPestanya As Boolean = True)
        Try
            If xControl Is Nothing = False Then
                Dim C As Control = xControl(Puntero)
                Enfocar(C, CambiarPestanya)
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Walks up every ancestor and selects each enclosing TabPage so the control becomes visible,
    ''' then focuses it; returns False only when CanFocus is False. A control that already has focus
    ''' is just repainted, because Focus would raise no Enter event for it.
    ''' </summary>
    Public Function Enfocar(ByVal C As Control, Optional ByVal CambiarPestanya As Boolean = True) As Boolean
        Dim P As Control = C.Parent
        While P Is Nothing = False And CambiarPestanya = True
            If P.GetType Is GetType(TabPage) Then
                Dim TP As TabPage = P
                Dim TC As TabControl = P.Parent
                TC.SelectedTab = TP
            End If
            P = P.Parent
        End While

        If C.CanFocus = False Then Return False
        If C.Focused = False AndAlso C.ContainsFocus = False Then
            Try
                C.Focus()
                ' DoEvents lets the Enter handler run now, so Puntero and the highlight are
                ' updated before returning.
                Application.DoEvents()
            Catch ex As Exception

            End Try
        Else
            zDibujaEnfoque(C)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Tries controls from Ptr onward until one accepts focus. Inicio is wrapped in the same way as
    ''' Ptr so the loop can end: with 3 controls and Ptr = 3, Inicio = 0, and if no control can
    ''' focus the tries run 0, 1, 2 and then stop back at 0.
    ''' </summary>
    Private Sub zEnfocaHaciaAdelante(ByVal Ptr As Integer, Optional ByVal CambiarPestanya As Boolean = True)
        Dim Res As Boolean
        Dim Inicio As Integer = If(Ptr > nControles - 1, 0, Ptr)

        Dim esElPrimero As Boolean = True

        While (True)
            If Ptr > nControles - 1 Then Ptr = 0
            Res = Enfocar(xControl(Ptr), CambiarPestanya)
            If Res = False Then
                If esElPrimero = False AndAlso Ptr = Inicio Then
                    Exit While
                End If
                esElPrimero = False
                Ptr += 1
            Else
                Exit While
            End If
        End While

        Puntero = Ptr
    End Sub
    ''' <summary>
    ''' Mirror of the forward search, stepping down and wrapping from below 0 to the last index.
    ''' </summary>
    Private Sub zEnfocaHaciaAtras(ByVal Ptr As Integer, Optional ByVal CambiarPestanya As Boolean = True)
        Dim Res As Boolean
        Dim Inicio As Integer = Ptr

        Dim esElPrimero As Boolean = True

        While (True)
            If Ptr < 0 Then Ptr = nControles - 1
            Res = Enfocar(xControl(Ptr), CambiarPestanya)
            If Res = False Then
                If esElPrimero = False AndAlso Ptr = Inicio Then
                    Exit While
                End If
                esElPrimero = False
                Ptr -= 1
            Else
                Exit While
            End If
        End While
        Puntero = Ptr
    End Sub

    Private Sub zDibujaEnfoque(ByVal Sender As Control)
        ' Puntero follows every Enter, including mouse clicks, so a Return press always moves on
        ' from the control the user is in.
        Puntero = IndiceControl(Sender)
        zPonerColorControl(Sender, ColorFoco)
    End Sub
    Private Sub zDibujaDesenfoque(ByVal Sender As Control)
        Dim Ptr As Integer = IndiceControl(Sender)
        ' Restores the color saved for this control when Add registered it.
        zPonerColorControl(Sender, ColorFondo(Ptr))
    End Sub

    Private Sub zEvento_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim C As Control = sender
        If C.Enabled = False Then Exit Sub
        If C.Text Is Nothing = False Then
            ' Keeps the trimmed text the control had on entry.
            TextoInicialControl = C.Text.Trim
        Else
            TextoInicialControl = ""
        End If
        zDibujaEnfoque(C)
    End Sub
    Private Sub zEvento_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim C As Control = sender
        If C.Enabled = False Then Exit Sub

        zDibujaDesenfoque(C)
    End Sub
    Private Sub zEvento_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        If IgnorarEventosFoco Then Exit Sub
        If nControles = 0 Then Exit Sub

        ' Marking Up/Down as input keys lets the CheckBox itself receive them.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            e.IsInputKey = True
        End If

        zGestionFocoKeyUpDown(e.KeyCode)

    End Sub
    Private Sub zEvento_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim GestionarTecla As Boolean = True
        If e.SuppressKeyPress Then Exit Sub
        If IgnorarEventosFoco Then Exit Sub
        If nControles = 0 Then Exit Sub

        ' In a DataGridView plain Up/Down stay with the grid; with Ctrl held the keypress is
        ' suppressed.
        If sender.GetType Is GetType(DataGridView) Then
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                If e.Control = False Then Exit Sub
                e.SuppressKeyPress = True
            End If
        End If
        zGestionFocoKeyUpDown(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Only Return acts: focus moves to the registered control after Puntero, wrapping past the
    ''' end.
    ''' </summary>
    Private Sub zGestionFocoKeyUpDown(ByVal Tecla As Keys)
        Dim ActuarComoTabulador As Boolean = False
        If Tecla = Keys.Return Then
            zEnfocaHaciaAdelante(Puntero + 1)
        End If
    End Sub
    Private Sub zEvento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Enfocar(xControl(Puntero), False)
    End Sub

    ''' <summary>
    ''' Ancestors are numbered first, and only indices not above the counter are raised. Example:
    ''' with the counter at 0 and form, panel and control all at TabIndex 0, they become 0, 1 and 2
    ''' and the counter ends at 3.
    ''' </summary>
    Private Sub zAplicarTabIndex(ByVal C As Control)
        If C.Parent Is Nothing = False Then
            zAplicarTabIndex(C.Parent)
        End If
        If C.TabIndex <= nTabIndex Then
            C.TabIndex = nTabIndex
            nTabIndex += 1
        End If
    End Sub

    Private Sub zHabilitarControl(ByVal C As Control, ByVal Habilitar As Boolean)
        C.Enabled = Habilitar
    End Sub
    Private Sub zPonerColorControl(ByVal C As Control, ByVal kolor As Color)
        C.BackColor = kolor
    End Sub
    Private Function zLeerColorControl(ByVal C As Control) As Color
        Return (C.BackColor)
    End Function

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Cleanup runs once, whatever the disposing flag.
        If Not Me.disposedValue Then
            If disposing Then
            End If

            ' The handlers added in Add are detached and the array references are cleared.
            zLiberarRecursos()
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic agregó este código para implementar correctamente el modelo Disposable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' The same exact-type CheckBox test as in Add picks which key handler to detach, so each
    ''' removal matches the handler Add attached.
    ''' </summary>
    Private Sub zLiberarRecursos()
        If xControl Is Nothing = False Then
            Dim i As Integer
            For i = 0 To xControl.GetUpperBound(0)
                If xControl(i) IsNot Nothing Then
                    If xControl(i).GetType Is GetType(CheckBox) Then
                        RemoveHandler xControl(i).PreviewKeyDown, AddressOf zEvento_PreviewKeyDown
                    Else
                        RemoveHandler xControl(i).KeyDown, AddressOf zEvento_KeyDown
                    End If
                    RemoveHandler xControl(i).Enter, AddressOf zEvento_GotFocus
                    RemoveHandler xControl(i).Leave, AddressOf zEvento_Leave
                End If
                xControl(i) = Nothing
            Next
        End If
        xControl = Nothing

    End Sub

End Class
