' An on-screen touch keyboard control that turns clicks on its keys into keystrokes sent with
' SendKeys to the control holding focus, or collects them in its own editor row and hands the
' result out through events. The constructor hooks every control in TableLayoutTeclado to
' TeclaPulsada. TeclaPulsada focuses the target, maps the key's Funcion to a SendKeys string and
' then clears any latched shift. Text reads and writes whichever target mControlTexto holds, and
' writes into the active cell when that target is a grid. The heights of rows 0 and 1 of
' TableLayoutPpal double as the on/off state of the title and the text-entry row.
Imports Traducs.Traducs

Public Class zTecladoTactil
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Raised by AceptarTexto with the Text as it was before clearing, so handlers must take the
    ''' value from Cadena.
    ''' </summary>
    Public Event CadenaAceptada(ByVal Cadena As String, ByVal Teclapulsada As zTeclaBase)
    ''' <summary>
    ''' Raised only after Text has been cleared, so handlers see an empty Text.
    ''' </summary>
    Public Event EntradaCancelada(ByVal teclaPulsada As zTeclaBase)

    Private mPosicionFija As Boolean
    ''' <summary>
    ''' The control that receives the typed text. When it is Nothing, Text falls back to
    ''' UltraTextEditorTexto. It is replaced by the built-in editor whenever the text-entry row is
    ''' visible.
    ''' </summary>
    Private mControlTexto As Windows.Forms.Control = Nothing
    ''' <summary>
    ''' When True, keystrokes are routed to the owner of the parent form instead of the keyboard's
    ''' own form.
    ''' </summary>
    Private mEnviarPulsacionToParentOwner As Boolean


    Public Sub New()
        InitializeComponent()
        TraducirControl()
        ' Activamos el doblebuffer para evitar esparpajos y chisporroteos.
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        ' Activamos la transparencia
        SetStyle(ControlStyles.Opaque, True)
        ' Desactivamos la posibilidad de darle el foco.
        SetStyle(ControlStyles.Selectable, False)

        'Añadimos un evento de pulsación de tecla a todos los controles que sean botones.
        For Each obj As Object In TableLayoutTeclado.Controls
            ' DirectCast requires every child of TableLayoutTeclado to be a zTeclaBase. Any other
            ' control there throws InvalidCastException while the control is being built.
            AddHandler DirectCast(obj, zTeclaBase).Click, AddressOf TeclaPulsada
        Next
    End Sub
    Protected Overridable Sub TeclaPulsada(sender As Object, e As EventArgs)
        'Según la tecla pulsada realizamos su acción.
        If Me.zEntradaTexto Then
            ' In text-entry mode the built-in editor overrides any target set through
            ' zControlTexto, so keys always type into the keyboard's own row.
            mControlTexto = UltraTextEditorTexto
        End If
        ' The owner form is selected first so the keystrokes sent below go to it and not to the
        ' keyboard's own form. Under X the window manager activates it a moment later: the keys
        ' wait for that (a second at most) and go to the control the owner had focused.
        If mEnviarPulsacionToParentOwner AndAlso (Me.ParentForm.Owner IsNot Nothing) Then
            Me.ParentForm.Owner.Select()
            For i As Integer = 1 To 100
                If Form.ActiveForm Is Me.ParentForm.Owner Then Exit For
                Threading.Thread.Sleep(10)
                ' Form.ActiveForm only changes once the activation message has been handled, so
                ' messages are pumped between checks.
                Application.DoEvents()
            Next
            ' If the owner still lacks focus after the wait, its last active control is refocused.
            ' The ?. skips this when the owner has no active control.
            If Not Me.ParentForm.Owner.ContainsFocus Then Me.ParentForm.Owner.ActiveControl?.Focus()
        End If
        ' A grid is never focused here, and a target that already has focus is left alone.
        If ((mControlTexto IsNot Nothing) AndAlso (mControlTexto.Focused = False) AndAlso (TypeOf (mControlTexto) IsNot Infragistics.Win.UltraWinGrid.UltraGrid)) Then
            mControlTexto.Focus()
        End If

        Dim tecla As zTeclaBase = DirectCast(sender, zTeclaBase)
        Dim bMayusculas As Boolean

        ' Caps lock or the right shift selects upper case here. The Shift case keeps both shift
        ' keys in the same state.
        bMayusculas = ZLaTeclaBlockMay.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Or ZLaTeclaShiftDer.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado

        Select Case tecla.Funcion
            ' Funcion values in this range are character codes sent through Chr, so 65 sends
            ' "A". Only + ^ % ~ ( ) { } [ ] go in braces, so that SendKeys types them literally
            ' instead of reading them as modifiers or groups (Mono refuses others in braces).
            Case 33 To 122
                Dim Caracter As zModTiposTPV.FuncionesTecla = zModTiposTPV.FuncionesTecla.Vacia
                'Tenemos 2 posibles caracteres por tecla.
                If tecla.FuncionAlt <> zModTiposTPV.FuncionesTecla.Vacia Then
                    If ZLaTeclaShiftDer.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Or ZLaTeclaShiftIzq.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Pulsado Then
                        Caracter = tecla.FuncionAlt
                    Else
                        Caracter = tecla.Funcion
                    End If
                Else
                    Caracter = tecla.FuncionEnMayusculas(bMayusculas)
                End If
                ' Example: Caracter 40 is "(" and goes out as "{(}", while 65 goes out as "A".
                System.Windows.Forms.SendKeys.SendWait(If("+^%~(){}[]".Contains(Chr(Caracter)), "{" & Chr(Caracter) & "}", Chr(Caracter).ToString))
            ' These keys lie outside the 33 to 122 range, so they send a literal character whose
            ' case follows bMayusculas.
            Case zModTiposTPV.FuncionesTecla.TeclaEnyeMay
                If bMayusculas Then
                    System.Windows.Forms.SendKeys.SendWait("Ñ")
                Else
                    System.Windows.Forms.SendKeys.SendWait("ñ")
                End If
            Case zModTiposTPV.FuncionesTecla.TeclaCTrencadaMay
                If bMayusculas Then
                    System.Windows.Forms.SendKeys.SendWait("Ç")
                Else
                    System.Windows.Forms.SendKeys.SendWait("ç")
                End If
            Case zModTiposTPV.FuncionesTecla.BS
                System.Windows.Forms.SendKeys.SendWait("{BS}")
            Case zModTiposTPV.FuncionesTecla.Enter
                ' In text-entry mode Enter accepts the collected text instead of sending an ENTER
                ' keystroke.
                If Me.zEntradaTexto Then
                    AceptarTexto(tecla)
                Else
                    System.Windows.Forms.SendKeys.SendWait("{ENTER}")
                End If
            Case zModTiposTPV.FuncionesTecla.CursorUp
                System.Windows.Forms.SendKeys.SendWait("{UP}")
            Case zModTiposTPV.FuncionesTecla.CursorDown
                System.Windows.Forms.SendKeys.SendWait("{DOWN}")
            Case zModTiposTPV.FuncionesTecla.CursorLeft
                System.Windows.Forms.SendKeys.SendWait("{LEFT}")
            Case zModTiposTPV.FuncionesTecla.CursorRight
                System.Windows.Forms.SendKeys.SendWait("{RIGHT}")
            Case zModTiposTPV.FuncionesTecla.TeclaEspacio
                System.Windows.Forms.SendKeys.SendWait(" ")
            Case zModTiposTPV.FuncionesTecla.Shift
                ' Either shift key copies its own state to both, so both shift keys always show
                ' the same state. It stays latched until the next non-shift key.
                ZLaTeclaShiftDer.EstadoPulsacion = tecla.EstadoPulsacion
                ZLaTeclaShiftIzq.EstadoPulsacion = tecla.EstadoPulsacion
            Case 0
                'Funciones sin tecla visualizable.
                If Object.ReferenceEquals(tecla, ZLaTeclaESC) Then
                    If Me.zEntradaTexto Then
                        'Entrada de texto
                        Me.Text = ""
                        RaiseEvent EntradaCancelada(tecla)
                    Else
                        'Entrada de tecla
                        System.Windows.Forms.SendKeys.SendWait("{ESC}")
                    End If
                ElseIf Object.ReferenceEquals(tecla, ZLaTeclaTabulador) Then
                    System.Windows.Forms.SendKeys.SendWait("{TAB}")
                End If
        End Select
        'Reseteamos posibles estado de shift
        If tecla.Funcion <> zModTiposTPV.FuncionesTecla.Shift Then
            ZLaTeclaShiftDer.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
            ZLaTeclaShiftIzq.EstadoPulsacion = zModTiposTPV.EstadosPulsacion.Normal
        End If
    End Sub
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Texto")> Public Overrides Property Text() As String
        Get
            ' For a grid target this returns the grid's own Text, not the active cell's.
            If mControlTexto Is Nothing Then
                Return UltraTextEditorTexto.Text
            Else
                Return mControlTexto.Text
            End If
        End Get
        Set(value As String)
            Try
                ' The value is also kept in the base Text whatever the target is.
                MyBase.Text = value

                If (TypeOf (mControlTexto) Is Infragistics.Win.UltraWinGrid.UltraGrid) Then
                    With DirectCast(mControlTexto, Infragistics.Win.UltraWinGrid.UltraGrid)
                        ' Without an active cell a grid gets nothing. Otherwise the whole cell
                        ' text is selected and replaced by value.
                        If Not .ActiveCell Is Nothing Then
                            With .ActiveCell
                                .SelectAll()
                                .SelText = value
                            End With
                        End If
                    End With
                Else
                    ' The built-in editor is written only while its row is visible. The target is
                    ' written afterwards, and it is often the same editor.
                    If Me.zEntradaTexto Then
                        UltraTextEditorTexto.Text = value
                    End If
                    If mControlTexto IsNot Nothing Then
                        mControlTexto.Text = value
                    End If
                End If
            Catch obError As System.NullReferenceException

            End Try
        End Set
    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Título del teclado.")> Public Property zTitulo() As String
        Get
            Return LabelDescripcion.Text
        End Get
        Set(value As String)
            LabelDescripcion.Text = value
        End Set

    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Color de la Fuente del titulo.")> Public Property zColorFuenteTitulo() As System.Drawing.Color
        Get
            Return Me.LabelDescripcion.ForeColor
        End Get
        Set(value As System.Drawing.Color)
            Me.LabelDescripcion.ForeColor = value
            LabelDescripcion.Refresh()
        End Set
    End Property

    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Color de la Fuente del titulo.")> Public Property zColorFondoTitulo() As System.Drawing.Color
        Get
            Return Me.LabelDescripcion.BackColor
        End Get
        Set(value As System.Drawing.Color)
            Me.LabelDescripcion.BackColor = value
            LabelDescripcion.Refresh()
        End Set
    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Indica si se debe visualizar el título")> Public Property zVisualizarTitulo() As Boolean
        Get
            ' A row height of 0 means hidden. The setter only relayouts when visibility actually
            ' changes, and it uses 10.94 for a shown row.
            Return Me.TableLayoutPpal.RowStyles(0).Height <> 0
        End Get
        Set(value As Boolean)
            If value <> (Me.TableLayoutPpal.RowStyles(0).Height <> 0) Then
                Me.SuspendLayout()
                If value Then
                    'mostramos el titulo
                    Me.TableLayoutPpal.RowStyles(0).Height = 10.94
                Else
                    'Ocultamos el titulo
                    Me.TableLayoutPpal.RowStyles(0).Height = 0
                End If
                Me.ResumeLayout()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Besides the layout, this flag changes TeclaPulsada's target and how Enter and ESC behave,
    ''' and it gates zFocoEnTexto.
    ''' </summary>
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Indica si se debe visualizar La entrada de texto")> Public Property zEntradaTexto() As Boolean
        Get
            Return Me.TableLayoutPpal.RowStyles(1).Height <> 0
        End Get
        Set(value As Boolean)
            If value <> (Me.TableLayoutPpal.RowStyles(1).Height <> 0) Then
                Me.SuspendLayout()
                If value Then
                    'mostramos El zentradTexto
                    Me.TableLayoutPpal.RowStyles(1).Height = 10.94
                Else
                    'Ocultamos el zEntradatexto
                    Me.TableLayoutPpal.RowStyles(1).Height = 0
                End If
                Me.ResumeLayout()
            End If
        End Set
    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Indica si los cursores estarán activos")> Public Property zCursores() As Boolean
        Get
            ' True only when all four cursor keys are enabled.
            Return Me.ZLaTeclaCursorAbajo.Enabled And Me.ZLaTeclaCursorArriba.Enabled And Me.ZLaTeclaCursorDerecha.Enabled And Me.ZLaTeclaCursorIzquierda.Enabled
        End Get
        Set(value As Boolean)
            Me.ZLaTeclaCursorArriba.Enabled = value
            Me.ZLaTeclaCursorDerecha.Enabled = value
            Me.ZLaTeclaCursorIzquierda.Enabled = value
            Me.ZLaTeclaCursorAbajo.Enabled = value
        End Set


    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("IndicaEl teclado se moverá según la posicion del control que tiene el foco")> Public Property zPosicionFija() As Boolean
        Get
            Return mPosicionFija
        End Get
        Set(value As Boolean)
            ' A fixed position disables the move key and blanks its caption. A free position
            ' enables it with the caption "MOV".
            If value <> mPosicionFija Then
                mPosicionFija = value
                If mPosicionFija Then
                    'Si la posicion está fija no podemos mover el teclado.
                    Me.ZLaTeclaMover.Enabled = Not mPosicionFija
                    Me.ZLaTeclaMover.Text = ""
                    Me.ZLaTeclaMover.Text2 = ""
                    Me.ZLaTeclaMover.TextAlt = ""
                Else
                    'Si la posicion no está fija podemos mover el teclado.
                    Me.ZLaTeclaMover.Enabled = Not mPosicionFija
                    Me.ZLaTeclaMover.Text = "MOV"
                    Me.ZLaTeclaMover.Text2 = ""
                    Me.ZLaTeclaMover.TextAlt = ""
                End If
            End If
        End Set
    End Property
    <System.ComponentModel.Category("Mireto"), ComponentModel.Description("Control de texto asociado al teclado")> Public Property zControlTexto() As Windows.Forms.Control
        Get
            Return mControlTexto
        End Get
        Set(value As Windows.Forms.Control)
            ' Unsupported types, and Nothing, leave the target at Nothing, so Text falls back to
            ' the built-in editor.
            If controlConTeclado(value) Then
                mControlTexto = value
            Else
                mControlTexto = Nothing
            End If

        End Set
    End Property

    Public Property zEnviarPulsacionToParentOwner() As Boolean
        Get
            Return mEnviarPulsacionToParentOwner
        End Get
        Set(value As Boolean)
            mEnviarPulsacionToParentOwner = value
        End Set
    End Property

    ''' <summary>
    ''' Lists the control types the keyboard can type into. Nothing yields False, because TypeOf is
    ''' False for Nothing.
    ''' </summary>
    Public Shared Function controlConTeclado(c As Object) As Boolean
        Return TypeOf (c) Is CapaUtil.TellaNoEditorTexto OrElse
                TypeOf (c) Is CapaUtil.TellaNoEditorNumerico OrElse
                TypeOf (c) Is CapaUtil.TellaNoEditorCodigo OrElse
                TypeOf (c) Is Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit OrElse
                TypeOf (c) Is Infragistics.Win.UltraWinEditors.UltraTextEditor OrElse
                TypeOf (c) Is System.Windows.Forms.TextBox OrElse
                TypeOf (c) Is System.Windows.Forms.MaskedTextBox OrElse
                TypeOf (c) Is Infragistics.Win.UltraWinGrid.UltraGrid
    End Function
    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles ZLaTeclaCancelar.Click
        ' Text is cleared before the event is raised, matching the ESC path in TeclaPulsada.
        Me.Text = ""
        RaiseEvent EntradaCancelada(ZLaTeclaCancelar)
    End Sub
    Private Sub Borrar_Click(sender As Object, e As EventArgs) Handles ZLaTeclaBorrarEnTeclado.Click
        Me.Text = ""
    End Sub
    Private Sub AceptarTexto(sender As zTeclaBase)
        ' Handlers run before the clear, so anything a handler writes to Text is wiped straight
        ' after it returns.
        RaiseEvent CadenaAceptada(Me.Text, sender)
        Me.Text = ""
    End Sub

    Private Sub ZLaTeclaAceptar_Click(sender As Object, e As EventArgs) Handles ZLaTeclaAceptar.Click
        AceptarTexto(DirectCast(sender, zTeclaBase))
    End Sub
    ''' <summary>
    ''' Together with the Opaque style and the empty OnPaintBackground, the control itself draws
    ''' nothing, and only its child controls paint.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
        'No dibujamos nada, esto evita los destello del usercontrol al vover a pintar
    End Sub
    Protected Overrides Sub OnPaintBackground(e As System.Windows.Forms.PaintEventArgs)
        'No pintamos el fondo del teclado
    End Sub

    ''' <summary>
    ''' Only acts in text-entry mode. It selects all of the editor's text, so the next key replaces
    ''' it rather than appending.
    ''' </summary>
    Public Sub zFocoEnTexto()
        If Me.zEntradaTexto Then
            mControlTexto = UltraTextEditorTexto
            mControlTexto.Select()
            UltraTextEditorTexto.SelectAll()
        End If
    End Sub

#Region "Liberación de recursos"

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Private Sub zLiberarRecursos()
    End Sub

#End Region

    Protected Sub TraducirControl()
        ' Called from the constructor after InitializeComponent, so these translated captions
        ' replace the designer ones.
        Me.ZLaTeclaBorrarEnTeclado.Text = zClsString.PrimeraEnMayusculas(Traduc(876))
        Me.ZLaTeclaBlockMay.Text = zClsString.PrimeraEnMayusculas(Traduc(6892))
        Me.ZLaTeclaBlockMay.Text2 = zClsString.PrimeraEnMayusculas(Traduc(6893))
        Me.ZLaTeclaAceptar.Text = Traduc(575).ToUpper
        Me.ZLaTeclaCancelar.Text = Traduc(577).ToUpper
    End Sub

End Class
