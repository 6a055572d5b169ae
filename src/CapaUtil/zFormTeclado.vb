' Shows a floating on-screen keyboard that follows the focus inside an owner form.
' zEnlazarFormularioATeclado walks the owner's controls and hooks enter and leave events on text
' controls and edit-mode events on grids, sets the owner, then places the keyboard for the control
' that is active. While zActivo is true, those handlers point the inner keyboard control at the
' focused control and place the window just below or above it using CalcularLocationTeclado. The
' move key cycles the window through four corners of the working area and stops it following the
' focus until it comes back. EliminarControlesAsociados undoes the hooks.
Imports Infragistics.Win
Imports Syncfusion.WTabControl
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinEditors

''' <summary>
''' Formulario que muestra un control de tipo "<see cref="zTecladoTactil">Teclado</see>".
''' </summary>
Public Class zFormTeclado

#Region "Constructor para la inicialización del formulario"
    ''' <summary>Constructor del formulario</summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        TraducirControl()

        AddHandler ZTecladoTactil1.ZLaTeclaMover.Click, AddressOf ZLaTeclaMover_Click
        ZTecladoTactil1.ZLaTeclaMover.Enabled = True

        ClsAutoScale.escalaForm(Me)

    End Sub

    ''' <summary>Traducir la información mostrada por los controles del formulario</summary>
    Protected Sub TraducirControl()
    End Sub
#End Region

    ''' <summary>
    ''' Kept apart from Visible: leaving a control hides the window, but the keyboard stays enabled
    ''' and reappears on the next entry only while this flag is true.
    ''' </summary>
    Dim m_Activo As Boolean = False
    Public Property zActivo() As Boolean
        Set(ByVal Value As Boolean)
            m_Activo = Value
            Me.Visible = Value
            ' When enabled, the window is placed for the owner's focused control, and the owner is
            ' selected again so typing stays in the form.
            If Me.Visible AndAlso Not Owner Is Nothing Then
                Me.zEstablecerControlActivo(Owner.ActiveControl)
                Me.Owner.Select()
                ' Mono's Show leaves the focus on this window: the owner's focused field takes it back.
                If Not Me.Owner.ContainsFocus Then Me.Owner.ActiveControl?.Focus()
            End If
        End Set
        Get
            Return m_Activo
        End Get
    End Property

    ''' <summary>
    ''' Registered grids are placed against the cell being edited and hidden when there is no active
    ''' cell or no edit in progress; other keyboard controls are placed against their whole bounds.
    ''' For a PanelTexto its active inner control is used, and when that is Nothing the position is
    ''' left unchanged. Any other control hides the window. The target of the inner keyboard is not
    ''' changed here.
    ''' </summary>
    Public Sub zEstablecerControlActivo(ByVal c As Control)
        If zTecladoTactil.controlConTeclado(c) Then
            If TypeOf c Is TellaNoGrid OrElse TypeOf c Is UltraGrid Then
                Dim ug As UltraGrid = CType(c, UltraGrid)
                If UgAsociados.Contains(ug) Then
                    If ug.ActiveCell Is Nothing Then
                        Me.Visible = False
                        Exit Sub
                    End If
                    If ug.ActiveCell.Column.Editor.ElementBeingEdited Is Nothing Then
                        Me.Visible = False
                        Exit Sub
                    End If
                    Dim rect As Rectangle = ug.ActiveCell.Column.Editor.ElementBeingEdited.Rect
                    Me.Location = CalcularLocationTeclado(ug.PointToScreen(rect.Location), rect.Size)
                Else
                    Me.Location = CalcularLocationTeclado(c.PointToScreen(New System.Drawing.Point(0, 0)), c.Size)
                End If
            Else
                Me.Location = CalcularLocationTeclado(c.PointToScreen(New System.Drawing.Point(0, 0)), c.Size)
            End If
        ElseIf TypeOf c Is PanelTexto Then
            c = CType(c, PanelTexto).zSubControlActivo
            If c IsNot Nothing Then
                Me.Location = CalcularLocationTeclado(c.PointToScreen(New System.Drawing.Point(0, 0)), c.Size)
            End If
        Else
            Me.Visible = False
        End If
    End Sub
    Dim ControlesAsociados As New List(Of Control)
    Dim UgAsociados As New List(Of UltraGrid)
    ''' <summary>
    ''' Grids are hooked and their children are not walked; other keyboard controls are hooked and
    ''' not descended into. Containers and the two button types are searched recursively. A
    ''' TellaNoGrid is handled through its UltraGrid events.
    ''' </summary>
    Private Sub EstablecerControlesAsociados(ByVal Controles As Control.ControlCollection)
        For Each c As Control In Controles
            If c IsNot Nothing Then
                If TypeOf c Is TellaNoGrid OrElse TypeOf c Is UltraGrid Then
                    Dim ug As UltraGrid = CType(c, UltraGrid)
                    AddHandler ug.AfterEnterEditMode, AddressOf CambioControlAsociadoUltraGrid
                    AddHandler ug.AfterExitEditMode, AddressOf OcultarTeclado
                    UgAsociados.Add(ug)
                Else
                    If zTecladoTactil.controlConTeclado(c) Then
                        AddHandler c.Enter, AddressOf CambioControlAsociado
                        AddHandler c.Leave, AddressOf OcultarTeclado
                        ControlesAsociados.Add(c)
                    Else
                        ' These buttons hide the keyboard while pressed and show it again on
                        ' release. The keyboard's text target stays cleared until another control
                        ' is entered.
                        If TypeOf c Is TellaNoBotonMto OrElse TypeOf c Is TellaNoBotonBuscador Then
                            AddHandler c.MouseDown, AddressOf OcultarTeclado2
                            AddHandler c.MouseUp, AddressOf MostrarTeclado
                            ControlesAsociados.Add(c)
                        End If
                        If c.Controls.Count > 0 Then
                            EstablecerControlesAsociados(c.Controls)
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    Protected Sub OcultarTeclado(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Visible = False
        ' Clearing the target stops keys from reaching the control that was just left.
        ZTecladoTactil1.zControlTexto = Nothing
    End Sub
    Protected Sub OcultarTeclado2(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Visible = False
        ZTecladoTactil1.zControlTexto = Nothing
    End Sub
    Protected Sub MostrarTeclado(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If Me.m_Activo Then
            Me.Visible = True
        End If
    End Sub
    Protected Sub CambioControlAsociadoUltraGrid(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.m_Activo Then
            Dim ugActivo As UltraGrid = CType(sender, UltraGrid)
            Dim rect As Rectangle = ugActivo.ActiveCell.Column.Editor.ElementBeingEdited.Rect
            ' Only mask and text cell editors get the keyboard. Other editors hide it.
            If Not TypeOf ugActivo.ActiveCell.Column.Editor Is EditorWithMask AndAlso Not TypeOf ugActivo.ActiveCell.Column.Editor Is EditorWithText Then
                Me.Visible = False
            Else
                Me.Visible = True
                ZTecladoTactil1.zControlTexto = ugActivo
                If Me.MovimientoSegunFoco Then
                    ' Layout is suspended while the owner takes focus back and the window moves,
                    ' so the move happens in one step.
                    Me.SuspendLayout()
                    If Owner IsNot Nothing Then
                        Owner.Select()
                        ' Mono's Show leaves the focus on this window: the cell being edited takes it back.
                        If Not Owner.ContainsFocus Then Owner.ActiveControl?.Focus()
                    End If
                    Me.Location = CalcularLocationTeclado(ugActivo.PointToScreen(rect.Location), rect.Size)
                    Me.ResumeLayout()
                End If
            End If
        End If
    End Sub
    Private Sub CambioControlAsociado(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.m_Activo Then
            Dim c As Control = CType(sender, Control)
            ZTecladoTactil1.zControlTexto = c
            Me.Visible = True
            ' The owner is selected again because showing the keyboard can take the activation
            ' away from the form being typed in.
            If Owner IsNot Nothing Then
                Owner.Select()
            End If
            If MovimientoSegunFoco Then
                Me.Location = CalcularLocationTeclado(c.PointToScreen(New System.Drawing.Point(0, 0)), c.Size)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Below the control when the space left under it on its screen is more than the keyboard's
    ''' height, otherwise above it. For the left edge: aligned with the control when the keyboard
    ''' fits to the right, else aligned with its right edge, else centred. On a 1920x1080 screen
    ''' with an 800x300 keyboard and a 200x25 control at (1500,900): 1080-926=154 is not over 300,
    ''' so Y=900-300-1=599; 1920-1500=420 is not over 800, but 1700 is, so X=1700-800=900.
    ''' </summary>
    Protected Function CalcularLocationTeclado(ByVal puntoSender As System.Drawing.Point, ByVal sz As System.Drawing.Size) As Drawing.Point
        Dim pt As New System.Drawing.Point()

        ' The screen is taken from the control's own point, so on several monitors the keyboard
        ' stays on the monitor holding that control.
        Dim screenBounds As Rectangle = Screen.GetBounds(puntoSender)

        If screenBounds.Bottom - (puntoSender.Y + sz.Height + 1) > Me.Height Then
            pt.Y = puntoSender.Y + sz.Height + 1
        Else
            pt.Y = puntoSender.Y - Me.Height - 1
        End If
        If screenBounds.Right - puntoSender.X > Me.Width Then
            pt.X = puntoSender.X
        Else
            If puntoSender.X + sz.Width - screenBounds.X > Me.Width Then
                pt.X = puntoSender.X + sz.Width - Me.Width
            Else
                pt.X = screenBounds.X + CInt((screenBounds.Width - Me.Width) / 2)
            End If
        End If


        Return pt
    End Function

    ''' <summary>
    ''' True means that focus changes move the window. The move key sets it to false while the
    ''' window is parked in a corner. zEstablecerControlActivo does not check it.
    ''' </summary>
    Dim MovimientoSegunFoco As Boolean = True
    Private Sub ZLaTeclaMover_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim area As Rectangle = My.Computer.Screen.WorkingArea
        Dim nPP As Point = area.Location

        Dim szT As Size = area.Size

        Dim yAdicional As Integer = 0
        ' All corners share this top, 4 pixels above the working area, so the top corners sit
        ' slightly above it.
        Dim yT As Integer = area.Location.Y + yAdicional - 4

        ' Bound 3 gives four points: top-left, top-right, bottom-left and bottom-right of the
        ' working area.
        Dim posiciones(3) As System.Drawing.Point
        posiciones(0) = New System.Drawing.Point(area.Location.X, yT)
        posiciones(1) = New System.Drawing.Point(area.Right - Me.Width, yT)
        posiciones(2) = New System.Drawing.Point(nPP.X, yT + szT.Height - Me.Height)
        posiciones(3) = New System.Drawing.Point(area.Right - Me.Width, yT + szT.Height - Me.Height)


        Dim p As Point = posiciones(3)

        ' A click while in the last corner ends the cycle: following the focus is turned back on
        ' and the window moves to the focused control or edited cell.
        If p = Me.Location Then
            MovimientoSegunFoco = True
            Try
                ' With no owner, the NullReferenceException ends the click with only the flag
                ' restored.
                If zTecladoTactil.controlConTeclado(Me.Owner.ActiveControl) Then
                    Me.CambioControlAsociado(Me.Owner.ActiveControl, New System.EventArgs)
                ElseIf TypeOf Me.Owner.ActiveControl Is UltraGrid Then
                    Me.CambioControlAsociadoUltraGrid(Me.Owner.ActiveControl, New System.EventArgs)
                End If
            Catch ex As NullReferenceException
            End Try
        Else
            MovimientoSegunFoco = False
            ' The loop stops one short of the end so that i+1 stays in range; the last corner is
            ' handled above.
            For i As Integer = 0 To posiciones.Length - 2
                If posiciones(i) = Me.Location Then
                    Me.Location = posiciones(i + 1)
                    Exit Sub
                End If
            Next

            ' A location that matches no corner, such as one set by following the focus, starts
            ' the cycle at the first corner.
            Me.Location = posiciones(0)
        End If


    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Each time it shows, the keyboard is set above other windows again: under X the window manager keeps a modal owner
    ''' above it otherwise, and drops the keyboard's TopMost when it hides.
    ''' </summary>
    Protected Overrides Sub OnVisibleChanged(ByVal e As System.EventArgs)
        MyBase.OnVisibleChanged(e)
        If Me.Visible Then Me.TopMost = False : Me.TopMost = True
    End Sub

    ''' <summary>
    ''' Asocia un formulario con el teclado, de tal forma que cuando se entra en un control de 
    ''' texto del formulario asociado, se muestra el teclado
    ''' <para>Un formulario se puede asociar con un teclado, o un teclado con un formulario, pero NO es posible
    ''' realizar ambas asociaciones</para>
    ''' </summary>
    ''' <param name="Formulario">Formulario al que se va a asociar el teclado</param>
    Public Sub zEnlazarFormularioATeclado(ByVal Formulario As System.Windows.Forms.Form)
        ' The walk must run before placement, because zEstablecerControlActivo looks up the grid
        ' lists to decide whether to place against the edited cell. Placement may also hide the
        ' window when the active control has no keyboard.
        EstablecerControlesAsociados(Formulario.Controls)

        Me.Owner = Formulario

        zEstablecerControlActivo(Formulario.ActiveControl)
    End Sub
    
    ''' <summary>
    ''' All four handler kinds are removed from every listed control. Removing a handler that was
    ''' never attached has no effect. Both lists are emptied, so a later link starts again from
    ''' nothing.
    ''' </summary>
    Public Sub EliminarControlesAsociados()
        For Each c As Control In ControlesAsociados
            RemoveHandler c.Enter, AddressOf CambioControlAsociado
            RemoveHandler c.Leave, AddressOf OcultarTeclado
            RemoveHandler c.MouseDown, AddressOf OcultarTeclado2
            RemoveHandler c.MouseUp, AddressOf MostrarTeclado
        Next
        For Each ug As UltraGrid In UgAsociados
            RemoveHandler ug.AfterEnterEditMode, AddressOf CambioControlAsociadoUltraGrid
            RemoveHandler ug.AfterExitEditMode, AddressOf OcultarTeclado
        Next
        ControlesAsociados.Clear()
        UgAsociados.Clear()
    End Sub
End Class
