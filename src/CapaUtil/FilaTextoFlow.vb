' Edits one fixed-width row of a print layout as a strip of single-character TextBox cells inside
' a FlowLayoutPanel. Recalcula creates, resizes or removes the cells to match the normal or
' expanded character count, and the key handlers move the caret, shift cell contents and raise
' events so the host can move between rows. A cell whose Tag holds a zIImpresionElementos marks
' the start of an associated field, and the field's text fills the cells after it.
' ObtenerElementos turns the cells into print elements, while insertaElemento and
' InsertarCampoAsociado write elements back into them. The parent must be a TableLayoutPanel,
' because the row number is read from the control's position in it.
Imports CapaUtil.zModImpresionDeclaracions
Imports Traducs.Traducs

Public Class FilaTextoFlow
    Inherits FlowLayoutPanel

    ''' <summary>
    ''' Field-selection dialog used by AsignarCampo_Click and InsertarCampoAsociado; it is
    ''' dereferenced without a null check, so zFormCampoAsociado must be set before the context menu
    ''' is used.
    ''' </summary>
    Private m_frmCampoAsociado As FormCampoAsociado
    ''' <summary>
    ''' PARAMETROS DE CONFIGURACIÓN DE LA FILA DE ELEMENTOS
    ''' </summary>
    ''' <remarks></remarks>
    Private m_Expandida As Boolean
    ''' <summary>
    ''' Cell count while the row is expanded; both count setters keep it no greater than
    ''' m_Caracteres, and Recalcula divides by it, so it must stay at least 1.
    ''' </summary>
    Private m_CaracteresExpandida As Integer = 1
    Private m_Caracteres As Integer = 1
    ''' <summary>
    ''' Row height and normal cell width in pixels; the panel width is always m_Caracteres times the
    ''' cell width, so an expanded row fits fewer, wider cells into the same width.
    ''' </summary>
    Private m_AlturaFila As Integer = 20
    Private m_AnchuraCelda As Integer = 14

    ''' <summary>
    ''' Last cell activated by mouse, focus or arrow movement; the menu, field insertion and
    ''' zIndiceElementoFoco all work from it.
    ''' </summary>
    Private m_ElementoFoco As TextBox = Nothing
    ''' <summary>
    ''' One-shot flag: FilaSeleccionada is raised only on the first activation after
    ''' SeleccionFilaActivado re-arms it.
    ''' </summary>
    Private m_AvisarAlRecibirFoco As Boolean = True
    Private m_codSeccion As Integer = 1
    Private m_numFila As Integer


    Sub New()

        InitializeComponent()

        DoubleBuffered = True
        TraducirFormulario()

        Margin = MargenZero
        WrapContents = True

        BorderStyle = BorderStyle.None
        ' Cells are only created by Recalcula, so the row holds no TextBoxes until a count setter
        ' changes a value or the expanded mode is toggled.
        Size = New Size(m_Caracteres * m_AnchuraCelda, m_AlturaFila)

    End Sub

    ''' <summary>
    ''' Cell count in use for the current mode; the loops below index Controls up to this value and
    ''' rely on Recalcula having made Controls.Count equal to it.
    ''' </summary>
    Public ReadOnly Property zCaracteresActuales As Integer
        Get
            If (m_Expandida) Then
                Return m_CaracteresExpandida
            Else
                Return m_Caracteres
            End If
        End Get
    End Property
    Public Property zCaracteres As Integer
        Get
            Return m_Caracteres
        End Get
        Set(value As Integer)
            ' Lowering the normal count also drags the expanded count down, e.g. 40 cells with 20
            ' expanded, then set to 10, leaves both at 10.
            If m_Caracteres <> value Then
                m_Caracteres = value
                If m_Caracteres < m_CaracteresExpandida Then
                    m_CaracteresExpandida = m_Caracteres
                End If
                Recalcula()
            End If

        End Set
    End Property
    Public Property zCaracteresExpandida As Integer
        Get
            Return m_CaracteresExpandida
        End Get
        Set(value As Integer)
            If m_CaracteresExpandida <> value Then
                ' Values above the normal count are clamped, e.g. with 30 normal cells a request
                ' for 50 stores 30; Recalcula runs even when the clamped value equals the old one.
                If (value > m_Caracteres) Then
                    m_CaracteresExpandida = m_Caracteres
                Else
                    m_CaracteresExpandida = value
                End If
                Recalcula()

            End If
        End Set
    End Property
    Public ReadOnly Property zFilaExpandida As Boolean
        Get
            Return m_Expandida
        End Get
    End Property
    Public Property zCodSeccion As Integer
        Get
            Return m_codSeccion
        End Get
        Set(value As Integer)
            m_codSeccion = value
        End Set
    End Property
    Private ReadOnly Property zNumFila() As Integer
        Get
            ' Reads the row index from the parent grid; any parent other than a TableLayoutPanel,
            ' or no parent, makes the cast throw.
            Return CType(Parent, TableLayoutPanel).GetPositionFromControl(Me).Row
        End Get
    End Property

    Public Property zFormCampoAsociado As FormCampoAsociado
        Get
            Return m_frmCampoAsociado
        End Get
        Set(value As FormCampoAsociado)
            m_frmCampoAsociado = value
        End Set
    End Property

    ''' <summary>
    ''' Returns 0 both when nothing has been focused and when the focused cell is no longer among
    ''' the controls.
    ''' </summary>
    Public ReadOnly Property zIndiceElementoFoco() As Integer
        Get
            If m_ElementoFoco Is Nothing Then Return 0
            Dim nid As Integer = Controls.IndexOf(m_ElementoFoco)
            If nid = -1 Then Return 0
            Return nid
        End Get
    End Property

#Region "Gestión de Eventos del teclado y del Mouse en los controles locales"

    ''' <summary>
    ''' Records the active cell, raises FilaSeleccionada at most once per arming, and shows a
    ''' tooltip only on a cell that starts a field.
    ''' </summary>
    Private Sub ElementoActivo(t As TextBox)
        m_ElementoFoco = t
        t.Focus()
        ToolTipCampoAsociado.Active = False
        If m_AvisarAlRecibirFoco Then
            RaiseEvent FilaSeleccionada(Me)
            m_AvisarAlRecibirFoco = False
        End If


        If m_ElementoFoco.Tag IsNot Nothing Then
            ToolTipCampoAsociado.RemoveAll()
            ToolTipCampoAsociado.Active = True
            ToolTipCampoAsociado.AutoPopDelay = 10000
            ToolTipCampoAsociado.InitialDelay = 0
            ToolTipCampoAsociado.ReshowDelay = 0
            ToolTipCampoAsociado.ShowAlways = True

            ' Tags are only set by insertaElemento, InsertarCampoAsociado and the shifting loops,
            ' which all carry zIImpresionElementos values.
            Dim i As zIImpresionElementos = CType(m_ElementoFoco.Tag, zIImpresionElementos)
            ' Fields placed through insertaElemento keep their original name in
            ' zNombreCampoAsociado, which is shown in preference to the padded cell text.
            If String.IsNullOrEmpty(i.zNombreCampoAsociado) Then
                ToolTipCampoAsociado.SetToolTip(m_ElementoFoco, i.zTexto)
            Else
                ToolTipCampoAsociado.SetToolTip(m_ElementoFoco, i.zNombreCampoAsociado)
            End If
        End If

    End Sub
    Private Sub ElementoActivo(sender As Object, e As MouseEventArgs)
        ElementoActivo(CType(sender, TextBox))
    End Sub
    Private Sub ElementoActivo(sender As Object, e As EventArgs)
        ElementoActivo(CType(sender, TextBox))
    End Sub

    Private m_IgnorarTeclaPulsada As Boolean = False
    ''' <summary>
    ''' The ignore flag is set first so that the KeyPress following a navigation or editing key
    ''' writes nothing; only the Case Else branch clears it.
    ''' </summary>
    Private Sub TeclaDown(sender As Object, e As KeyEventArgs)
        m_IgnorarTeclaPulsada = True
        Select Case e.KeyCode

            Case Keys.Enter
                ' ESTE CASO NO SE GESTIONA POR KEYUP
                ' LO MARCO PARA EVITAR QUE ENTRE EN EL CASO VALOR POR DEFECTO

            Case Keys.Right
                CambiarPosicion(CType(sender, TextBox), enumCambioPosicion.Derecha)
            Case Keys.Left
                CambiarPosicion(CType(sender, TextBox), enumCambioPosicion.Izquierda)
            Case Keys.Up
                ' The row does not move the caret itself; the host receives the column and can
                ' call EstableceFoco on the neighbouring row.
                RaiseEvent CambioFila(enumCambioFila.Arriba, Controls.IndexOf(CType(sender, TextBox)))
            Case Keys.Down
                RaiseEvent CambioFila(enumCambioFila.Abajo, Controls.IndexOf(CType(sender, TextBox)))

            Case Keys.Back
                ' Backspace clears only the current cell, text and tag, and steps left without
                ' closing the gap.
                Dim txt As TextBox = CType(sender, TextBox)
                txt.Text = ""
                txt.Tag = Nothing
                CambiarPosicion(txt, enumCambioPosicion.Izquierda)

            Case Keys.Delete
                ' Id is the position after the caret; each later cell is pulled one place left.
                ' For cells "ABCDE" with the caret on B, Id is 2, C, D and E move to 1..3 and the
                ' last cell is cleared, giving "ACDE" plus a blank.
                Dim Id As Integer = Controls.IndexOf(DirectCast(sender, TextBox)) + 1
                ' BORRA Y DESPLAZA EL CONTENIDO 
                For i As Integer = Id To zCaracteresActuales - 1
                    Controls(i - 1).Text = Controls(i).Text
                    Controls(i - 1).Tag = Controls(i).Tag
                    Controls(i).Text = ""
                    Controls(i).Tag = Nothing
                Next
                Controls(zCaracteresActuales - 1).Text = ""
                Controls(zCaracteresActuales - 1).Tag = Nothing

            ' Tags travel with the text, so a field start moves along with its letters.
            Case Keys.Insert
                ' DESPLAZA TODO EL CONTENIDO PARA INSERTAR UNA NUEVA LETRA
                ' SI SE DA EL CASO QUE HAY ELEMENTOS AL FINAL DE LA CADENA
                ' QUE NO SON VACIOS, IGNORA EL COMANDO
                If Not String.IsNullOrEmpty(Controls(zCaracteresActuales - 1).Text.Trim) Then Exit Sub
                ' Cells from the end back to Id take their left neighbour's content. For "ABCD"
                ' plus a blank with the caret on B, the result is A, blank, B, C, D, leaving the
                ' caret cell empty for the new letter.
                Dim Id As Integer = Controls.IndexOf(CType(sender, TextBox)) + 1
                For i As Integer = zCaracteresActuales - 1 To Id Step -1
                    Controls(i).Text = Controls(i - 1).Text
                    Controls(i).Tag = Controls(i - 1).Tag
                    Controls(i - 1).Text = ""
                    Controls(i - 1).Tag = Nothing
                Next

            Case Else
                ' LAS TECLAS DE CONTROL NO MODIFICAN EL CONTENIDO DEL TEXTBOX
                If e.KeyCode > 31 Then m_IgnorarTeclaPulsada = False
        End Select

    End Sub
    ''' <summary>
    ''' Overwrites the cell with the typed character and advances; marking the event handled stops
    ''' the TextBox adding the character itself.
    ''' </summary>
    Private Sub TeclaPulsada(sender As Object, e As KeyPressEventArgs)
        If m_IgnorarTeclaPulsada Then Exit Sub
        DirectCast(sender, TextBox).Text = e.KeyChar.ToString
        CambiarPosicion(CType(sender, TextBox), enumCambioPosicion.Derecha)
        e.Handled = True
    End Sub

#End Region

#Region "Gestión de la personalización de las filas, menú de opciones, personalización de fuentes"

    ''' <summary>
    ''' The colour applies to the whole row; OnForeColorChanged copies it to every cell.
    ''' </summary>
    Private Sub ColorRojo_Click(sender As Object, e As EventArgs) Handles ColorRojo.Click
        If ForeColor = Color.Red Then
            ForeColor = Color.Black
        Else
            ForeColor = Color.Red
        End If
    End Sub

    Private Sub Negrita_Click(sender As Object, e As EventArgs) Handles Negrita.Click
        If Font.Bold Then
            Font = New Font(Font, FontStyle.Regular)
        Else
            Font = New Font(Font, FontStyle.Bold)
        End If
    End Sub


    ''' <summary>
    ''' The event is raised after the flag flips but before Recalcula rebuilds the cells, so a
    ''' handler sees the new zCaracteresActuales with the old set of cells.
    ''' </summary>
    Private Sub Expandida_Click(sender As Object, e As EventArgs) Handles Expandida.Click
        m_Expandida = Not m_Expandida
        RaiseEvent ControlesModificados
        Recalcula()
    End Sub

    ''' <summary>
    ''' The insertion handler is attached only while the dialog is shown; InsertarCampoAsociado also
    ''' detaches it on success, and the second RemoveHandler then has no effect.
    ''' </summary>
    Private Sub AsignarCampo_Click(sender As Object, e As EventArgs) Handles AsignarCampo.Click
        m_frmCampoAsociado.CodSeccion = m_codSeccion
        AddHandler m_frmCampoAsociado.InsertarCampo, AddressOf InsertarCampoAsociado
        m_frmCampoAsociado.ShowDialog()
        RemoveHandler m_frmCampoAsociado.InsertarCampo, AddressOf InsertarCampoAsociado
    End Sub

    ''' <summary>
    ''' Centres the run of text between the first and last non-blank cells, moving tags along with
    ''' the letters.
    ''' </summary>
    Private Sub AlinearCentrado_Click(sender As Object, e As EventArgs) Handles AlinearCentrado.Click

        ' BUSCA DESDE EL PRINCIPIO, EL PRIMER CARACTER NO BLANCO
        Dim pinicio As Integer = -1
        Dim pfin As Integer = -1
        Dim espacio As Integer = -1
        Dim Id As Integer
        Dim ultimo As Integer = zCaracteresActuales - 1

        ' Identifica la longitud de la frase
        For i As Integer = 0 To ultimo
            If Controls(i).Text.Trim <> "" Then
                pinicio = i
                Exit For
            End If
        Next

        ' No ha encontrado ninguna letra, no procede el cambio de alineacion
        If pinicio = -1 Then Exit Sub
        For i As Integer = zCaracteresActuales - 1 To 0 Step -1
            If Controls(i).Text.Trim <> "" Then
                pfin = i
                Exit For
            End If
        Next

        ' Longitud de la frase
        espacio = pfin - pinicio
        ' Both numerators are always even, so the division is exact. With 10 cells (ultimo 9) and
        ' text at 0..2 (espacio 2), Id is (9+1-2-0)/2 = 4.
        Id = CInt((ultimo + ultimo Mod 2 - espacio - espacio Mod 2) / 2)

        ' Tooltips are cleared because the tagged cells are about to move.
        ToolTipCampoAsociado.RemoveAll()

        If Id < pinicio Then
            Dim dif As Integer = pinicio - Id
            ' Se desplaza la frase a la izquierda borrando la parte inicial
            If dif = 0 Then Exit Sub
            ' A left shift copies forward, so each source cell is read before anything overwrites
            ' it.
            For i As Integer = pinicio To pfin
                Controls(i - dif).Text = Controls(i).Text
                Controls(i - dif).Tag = Controls(i).Tag
                Controls(i).Text = ""
                Controls(i).Tag = Nothing
            Next
        Else
            ' Target end column minus the current end; in the 10-cell example, (9+1+2-0)/2 - 2 =
            ' 4, moving the text to 4..6 with four blanks before it and three after.
            Dim dif As Integer = CInt((ultimo + ultimo Mod 2 + espacio - espacio Mod 2) / 2) - pfin
            ' Se desplaza la frase a la derecha borrando la parte inicial
            If dif = 0 Then Exit Sub
            ' A right shift copies backward for the same reason, so no source is overwritten
            ' before it is read.
            For i As Integer = pfin To pinicio Step -1
                Controls(i + dif).Text = Controls(i).Text
                Controls(i + dif).Tag = Controls(i).Tag
                Controls(i).Text = ""
                Controls(i).Tag = Nothing
            Next
        End If
    End Sub
    Private Sub AlinearIzquierda_Click(sender As Object, e As EventArgs) Handles AlinearIzquierda.Click

        ' BUSCA DESDE EL PRINCIPIO, EL PRIMER CARACTER NO BLANCO
        Dim pinicio As Integer = -1
        For i As Integer = 0 To zCaracteresActuales - 1
            If Controls(i).Text.Trim <> "" Then
                pinicio = i
                Exit For
            End If
        Next

        ' Below 1 covers both an empty row (-1) and text already at column 0.
        If pinicio < 1 Then Exit Sub

        ' Se desplaza la frase a la izquierda borrando la parte inicial
        For i As Integer = pinicio To zCaracteresActuales - 1
            Controls(i - pinicio).Text = Controls(i).Text
            Controls(i - pinicio).Tag = Controls(i).Tag
            Controls(i).Text = ""
            Controls(i).Tag = Nothing
        Next

    End Sub
    Private Sub AlinearDerecha_Click(sender As Object, e As EventArgs) Handles AlinearDerecha.Click

        ' BUSCA DESDE EL FINAL, EL ULTIMO CARACTER NO BLANCO
        Dim pfinal As Integer = -1
        For i As Integer = zCaracteresActuales - 1 To 0 Step -1
            If Controls(i).Text.Trim <> "" Then
                ' pfinal counts the trailing blank cells, e.g. 10 cells with the last letter at 6
                ' gives 3, and every cell then moves three places right.
                pfinal = zCaracteresActuales - 1 - i
                Exit For
            End If
        Next
        If pfinal < 1 Then Exit Sub

        ' Se desplaza la frase a la derecha borrando la parte inicial
        For i As Integer = (zCaracteresActuales - pfinal - 1) To 0 Step -1
            Controls(i + pfinal).Text = Controls(i).Text
            Controls(i + pfinal).Tag = Controls(i).Tag
            Controls(i).Tag = Nothing
            Controls(i).Text = ""
        Next

    End Sub
    Private Sub InsertarLinea_Click(sender As Object, e As EventArgs) Handles InsertarLinea.Click
        RaiseEvent InsertarFila(Me)
    End Sub
    Private Sub SuprimirLinea_Click(sender As Object, e As EventArgs) Handles SuprimirLinea.Click
        RaiseEvent SuprimirFila(Me)
    End Sub

#End Region

#Region "Métodos de acceso al exterior"

    ''' <summary>
    ''' Indexes past the end are clamped to the last cell; focusing raises Enter, which runs
    ''' ElementoActivo.
    ''' </summary>
    Public Sub EstableceFoco(IndiceColumna As Integer)
        If IndiceColumna > Controls.Count - 1 Then
            Controls(Controls.Count - 1).Focus()
        Else
            Controls(IndiceColumna).Focus()
        End If
    End Sub
    Public Sub SeleccionFilaActivado()
        m_AvisarAlRecibirFoco = True
        ToolTipCampoAsociado.Active = False
    End Sub
    Public Sub MuestraMenu()
        If m_ElementoFoco IsNot Nothing Then
            MenuOpciones.Show(m_ElementoFoco, 0, 0)
        End If
    End Sub
    ''' <summary>
    ''' Converts the row into print elements: tagged field starts become their field element, and
    ''' each run of adjacent non-blank free cells becomes one text element.
    ''' </summary>
    Public Function ObtenerElementos() As List(Of zIImpresionElementos)

        Dim Elementos As New List(Of zIImpresionElementos)
        Dim i As Integer
        Dim fila As Integer = zNumFila
        Dim TextoControl As String = ""

        ' CONTROLES EN UNA CADENA
        For i = 0 To zCaracteresActuales - 1
            If Controls(i).Text.Trim = "" Then
                TextoControl &= " "
            Else
                TextoControl &= Controls(i).Text.Trim
            End If
        Next
        ' NO HUBO TEXTO, NO SE DEVUELVE NADA
        If TextoControl.Trim = "" Then Return Elementos

        For i = 0 To zCaracteresActuales - 1
            ' RECUPERACION DE ELEMENTOS
            If Controls(i).Text.Trim = "" Then Continue For
            If Controls(i).Text = "@" AndAlso Controls(i).Tag IsNot Nothing Then
                Dim Elem As zIImpresionElementos = CType(Controls(i).Tag, zIImpresionElementos)
                ' Bordes are grid coordinates: X is the starting column, Y the row, Width the
                ' number of characters, and Height is unused.
                Elem.zBordes = New Rectangle(i, fila, Elem.zTexto.Length, 0)
                Elem.zColorFuente = ForeColor
                Elem.zFuente = Font
                ' Strikeout carries the expanded mode; insertaElemento reads it back to restore
                ' the mode.
                If m_Expandida Then Elem.zFuente = New System.Drawing.Font(Font, FontStyle.Strikeout)
                Elementos.Add(Elem)
                Formateador.CaracteresFormato(Elem.zFormatoTextoAsociado)
                ' RECORRER LOS CARACTERES INSERTADOS
                i += (Formateador.CaracteresFormato(Elem.zFormatoTextoAsociado) - 1)

            Else

                ' TEXTO LIBRE
                Dim ElemTexto As New ElementoDisenyo
                ElemTexto.zTipoDeControl = TipoElemento.TEXTO
                ElemTexto.zCodSeccion = m_codSeccion
                ElemTexto.zColorFuente = ForeColor
                ElemTexto.zFuente = Font
                If m_Expandida Then ElemTexto.zFuente = New System.Drawing.Font(Font, FontStyle.Strikeout)
                Dim i1 As Integer
                Dim Cadena As New Text.StringBuilder
                i1 = i
                ' A run stops at a blank, at a field start or at the end of the row; i then steps
                ' back one so Next lands on the cell that stopped it. Cells "AB C" therefore yield
                ' two elements, "AB" and "C".
                While (i < zCaracteresActuales AndAlso (Controls(i).Text <> "@" OrElse Controls(i).Tag Is Nothing) _
                       AndAlso Controls(i).Text.Trim <> "")
                    Cadena.Append(Controls(i).Text)
                    i += 1
                End While
                i -= 1
                ElemTexto.zTexto = Cadena.ToString
                ElemTexto.zBordes = New Rectangle(i1, fila, ElemTexto.zTexto.Length, 0)
                Elementos.Add(ElemTexto)
            End If
        Next
        Return Elementos
    End Function
    ''' <summary>
    ''' Clears text and tags and leaves expanded mode; colour and font are kept.
    ''' </summary>
    Public Sub BorrarFila()
        For i As Integer = 0 To zCaracteresActuales - 1
            Controls(i).Text = ""
            Controls(i).Tag = Nothing
        Next
        If m_Expandida Then
            m_Expandida = False
            Recalcula()
        End If
    End Sub
    ''' <summary>
    ''' Writes an element into the cells from column zBordes.X, and takes the row's colour, boldness
    ''' and expanded mode from it.
    ''' </summary>
    Public Sub insertaElemento(nuevoelemento As zIImpresionElementos)
        ' Inserción del elemento en los controles siguientes a partir del starting bords
        Dim letras() As Char
        If Not String.IsNullOrEmpty(nuevoelemento.zKeyCampoAsociado) Then
            ' Controla que exista una longitud mínima de caracteres = 1
            Controls(nuevoelemento.zBordes.X).Tag = nuevoelemento
            If Not nuevoelemento.zTexto.StartsWith("@") Then
                ' Field text is normalised to "@" plus the name, padded with W or cut to the
                ' format width. "Total" with width 8 becomes "@TotalWW", and with width 4 becomes
                ' "@Tot".
                Dim txt As String = "@" & nuevoelemento.zTexto.Trim
                Dim l As Integer = Formateador.CaracteresFormato(nuevoelemento.zFormatoTextoAsociado)
                If txt.Length < l Then
                    txt &= New String("W"c, (l - txt.Length))
                Else
                    txt = txt.Substring(0, l)
                End If
                nuevoelemento.zNombreCampoAsociado = nuevoelemento.zTexto
                nuevoelemento.zTexto = txt
                ' Spaces become underscores so that no cell of the element is blank and the run is
                ' not split when it is read back.
                letras = txt.Replace(" "c, "_"c).ToCharArray
            Else
                letras = nuevoelemento.zTexto.Replace(" "c, "_"c).ToCharArray
            End If
        Else
            letras = nuevoelemento.zTexto.Replace(" "c, "_"c).ToCharArray
        End If
        ' Element properties change the whole row; black leaves the colour unchanged, and bold can
        ' switch bold on but never off.
        If nuevoelemento.zColorFuente <> Color.Black Then ForeColor = nuevoelemento.zColorFuente
        If nuevoelemento.zFuente.Strikeout <> m_Expandida Then
            m_Expandida = nuevoelemento.zFuente.Strikeout
            Recalcula()
        End If
        If nuevoelemento.zFuente.Bold Then
            Font = New Font(nuevoelemento.zFuente, FontStyle.Bold)
        End If

        For i As Integer = 0 To letras.Length - 1
            ' Letters that fall past the last cell are dropped.
            If i + nuevoelemento.zBordes.X >= zCaracteresActuales Then Exit For
            Me.Controls(i + nuevoelemento.zBordes.X).Text = letras(i)
        Next
    End Sub
    ''' <summary>
    ''' These events let the host grid react to row selection, vertical movement, row insertion and
    ''' deletion, and a change in the cell count.
    ''' </summary>
    Public Event FilaSeleccionada(fila As FilaTextoFlow)
    Public Event CambioFila(ByVal Fila As enumCambioFila, ByVal Columna As Integer)
    Public Enum enumCambioFila As Short
        Arriba
        Abajo
    End Enum
    Public Event InsertarFila(ByVal Fila As FilaTextoFlow)
    Public Event SuprimirFila(ByVal Fila As FilaTextoFlow)
    Public Event ControlesModificados()

#End Region

#Region "Gestión de la interfaz de personlizaciones"

    ''' <summary>
    ''' Handles the dialog's InsertarCampo event by cloning the chosen field into the focused cell;
    ''' it also disposes the dialog's panel.
    ''' </summary>
    Private Sub InsertarCampoAsociado(ByVal p As zIImpresionElementos)

        ' Clona el Elemento de Impresión desde la definición de Campos
        Dim ElemVisual As New ElementoDisenyo(p)
        ElemVisual.zCodSeccion = zCodSeccion
        Dim Id As Integer = Controls.IndexOf(m_ElementoFoco)

        ' Eliminación del Panel de resizing utilizado por el formulario de definición de campos
        CType(p, PanelResize).Dispose()

        ' Inserción del elemento en los controles siguientes a partir del starting bords
        Dim letras() As Char = ElemVisual.zTexto.Replace(" "c, "_"c).ToCharArray
        Dim Longitud As Integer = letras.Length

        ' Controla que los bordes puedan acoger el contenido
        If Id + Longitud > zCaracteresActuales Then
            zInterCU.MessageBoxOk(Traduc(6759).ToUpper, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' Controla que no se solapen campos
        For i As Integer = Id To Id + Longitud - 1
            If Not String.IsNullOrEmpty(Controls(i).Text.Trim) Then
                zInterCU.MessageBoxOk(Traduc(6760).ToUpper, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        Next
        Controls(Id).Tag = ElemVisual
        For i As Integer = 0 To Longitud - 1
            If i + Id >= zCaracteresActuales Then Exit For
            Me.Controls(i + Id).Text = letras(i)
        Next


        ' Only a successful insertion detaches the handler and closes the dialog, which ends
        ' ShowDialog in AsignarCampo_Click.
        RemoveHandler m_frmCampoAsociado.InsertarCampo, AddressOf InsertarCampoAsociado
        m_frmCampoAsociado.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Moves the caret one cell, staying put at either edge; Focus raises Enter, so ElementoActivo
    ''' also runs for the new cell.
    ''' </summary>
    Private Sub CambiarPosicion(c As Control, CambioPosicion As enumCambioPosicion)
        Dim nid As Integer = Controls.IndexOf(c)
        If CambioPosicion = enumCambioPosicion.Derecha AndAlso nid < Controls.Count - 1 Then
            nid += 1
        End If
        If CambioPosicion = enumCambioPosicion.Izquierda AndAlso nid > 0 Then
            nid -= 1
        End If

        m_ElementoFoco = CType(Controls(nid), TextBox)
        m_ElementoFoco.Focus()
        m_ElementoFoco.Select(0, 0)
    End Sub

    Private MargenZero As New Padding(0, 0, 0, 0)

    Private Enum enumCambioPosicion As Short
        Derecha
        Izquierda
    End Enum

    ''' <summary>
    ''' Sizes the cells and adds or removes TextBoxes so that Controls.Count equals the active
    ''' count.
    ''' </summary>
    Private Sub Recalcula()

        Dim CaracteresActuales As Integer

        Dim TamanyoAncho As New Size(m_AnchuraCelda, m_AlturaFila)
        ' In expanded mode the fixed row width is shared among fewer cells, and the leftover
        ' pixels go one each to the first cells. For 40×14 = 560 px over 30 cells: 18 px each,
        ' remainder 20, so 20 cells are 19 px and 10 are 18 px.
        Dim AnchoSinResto As Integer = CInt(Math.Floor((m_Caracteres * m_AnchuraCelda) / m_CaracteresExpandida))
        Dim TamanyoAnchoNormal As New Size(AnchoSinResto, m_AlturaFila)
        Dim TamanyoAnchoAjustado As New Size(AnchoSinResto + 1, m_AlturaFila)
        Dim resto As Integer = (m_Caracteres * m_AnchuraCelda) Mod m_CaracteresExpandida
        Dim TamanyoActual As Size
        If m_Expandida Then
            CaracteresActuales = m_CaracteresExpandida
            TamanyoActual = TamanyoAnchoNormal
        Else
            CaracteresActuales = m_Caracteres
            TamanyoActual = TamanyoAncho
        End If

        Dim i As Integer
        Dim tt As Integer = Controls.Count

        ' DISMINUCION DE TAMAÑO DE ELEMENTOS
        For i = 0 To tt - 1
            If m_Expandida AndAlso i < resto Then
                Controls(i).Size = TamanyoAnchoAjustado
            Else
                Controls(i).Size = TamanyoActual
            End If
        Next
        ' CREACION DE ELEMENTOS
        For i = tt To CaracteresActuales - 1

            Dim oControl As New TextBox
            oControl.SuspendLayout()
            oControl.Size = TamanyoActual
            If m_Expandida AndAlso i < resto Then oControl.Size = TamanyoAnchoAjustado
            oControl.Margin = MargenZero
            oControl.Cursor = Cursors.Arrow
            oControl.AllowDrop = False
            oControl.MaxLength = 1
            oControl.SelectionLength = 0
            oControl.ContextMenuStrip = MenuOpciones
            oControl.ContextMenu = Nothing
            oControl.ResumeLayout()
            Controls.Add(oControl)
            AddHandler oControl.KeyDown, AddressOf TeclaDown
            AddHandler oControl.Enter, AddressOf ElementoActivo
            AddHandler oControl.KeyPress, AddressOf TeclaPulsada
            AddHandler oControl.MouseDown, AddressOf ElementoActivo
        Next
        ' REUDAZA NUMERO DE CONTROLES
        tt = Controls.Count
        ' Surplus cells are removed from the end, so content at lower columns is kept.
        For i = tt - 1 To CaracteresActuales Step -1
            Dim c As Control = Controls(Controls.Count - 1)
            RemoveHandler c.KeyDown, AddressOf TeclaDown
            RemoveHandler c.Enter, AddressOf ElementoActivo
            RemoveHandler c.KeyPress, AddressOf TeclaPulsada
            Controls.RemoveAt(Controls.Count - 1)
            c.Dispose()
        Next
        ' The panel width never depends on the mode.
        Size = New Size(m_AnchuraCelda * m_Caracteres, m_AlturaFila)
        ResumeLayout()
    End Sub

    ''' <summary>
    ''' Every child is assumed to be a TextBox; each receives the row colour.
    ''' </summary>
    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        MyBase.OnForeColorChanged(e)
        Dim c As TextBox
        For Each c In Controls
            c.ForeColor = ForeColor
        Next

    End Sub

    ''' <summary>
    ''' Fills the menu labels from numbered translation entries; the constructor calls it after
    ''' InitializeComponent so the menu items already exist.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()

        InsertarLinea.Text = Traduc(30)

        'GRUPOS
        Expandida.Text = Traduc(2975)
        Alineacion.Text = Traduc(10918)

        ' CONTROLES    
        AlinearDerecha.Text = Traduc(10922)
        AlinearIzquierda.Text = Traduc(10925)
        AlinearCentrado.Text = Traduc(10976)
        Negrita.Text = Traduc(13158)
        AsignarCampo.Text = Traduc(13178)
        ColorRojo.Text = Traduc(13179)
        SuprimirLinea.Text = Traduc(13180)

    End Sub
End Class
