' A Windows Forms editor for matrix-printer ticket designs, where each section of the ticket is
' edited in its own PanelTexto. A shared factory checks that the configuration file for the chosen
' design mask exists, creates the form and passes in the file path, application filter, tester,
' slip flag and lite flag; OnLoad then decrypts that file, prunes its sections and wires one panel
' per surviving section into a Hashtable keyed by section code. m_CodSeccionActiva selects which
' panel PanelSeccionActual returns, and the width, save, load and test paths all read it. Save and
' test collect every panel's elements into a design, while load resets the sections to the copy
' kept at startup and refills the panels from a file.
Imports CapaRecursos

Public Class FormDisenyoTickets
    Inherits Form

    Sub New()

        ' The wait splash is shown before InitializeComponent so it stays visible while the
        ' designer builds the controls and OnLoad reads the file; it is hidden at the end of
        ' OnLoad and again when the form closes.
        SS.zMostrar(Traducs.Traduc(11496))

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Traducir el formulario
        TraducirFormulario()

        ' Both translation passes run after InitializeComponent because they write into controls
        ' that the designer creates.
        TraducirFlex()

        'Asignamos el evento teclas a todos los TextBoxTeclado
        For Each c In New List(Of Control) From {
            AlturaMMMaskedTextBox, TextBoxCaracteresAnchura, CaracteresExpandidosTextBox, EspaciosMargenTextBox,
            CopiasTextBox, SaltosInicioTextBox, SaltosFinalTextBox, SaltosLogoTextBox}
            ' Only these numeric boxes get the KeyUp handler, so arrow keys and Enter move focus
            ' between them and on through the form, like Tab does.
            AddHandler c.KeyUp, AddressOf CambioFocoConTeclas
        Next

        'Ocultar el botón de pruebas
        BotonNaranjaProbar.Visible = False
    End Sub

    ''' <summary>
    ''' This splash belongs to the load-design path, where it covers the rebuild of the panels; it
    ''' is separate from SS, which covers form start-up.
    ''' </summary>
    Private ReadOnly m_SplashEspere As New SplashEspere
    ''' <summary>
    ''' The on-screen keyboard is rebound to the form whenever panels recreate their controls; see
    ''' RefrescarControlesTeclado.
    ''' </summary>
    Private ReadOnly m_fTecladoTactil As New zFormTeclado
    ''' <summary>
    ''' Path of the encrypted configuration file. ZInicializarDisenyo must set it before OnLoad
    ''' runs, because OnLoad opens this path.
    ''' </summary>
    Private m_nombreCDS As String = Nothing
    ''' <summary>
    ''' Section code that PanelSeccionActual looks up. If the code is not among the active sections,
    ''' the Hashtable lookup yields Nothing.
    ''' </summary>
    Private m_CodSeccionActiva As Integer = 1
    Private m_OpcionesSerie As New zClsImpresion.OpcionesSerie
    Private ReadOnly m_formCamposAsociados As New CapaUtil.FormCampoAsociado
    ''' <summary>
    ''' Design mask. It decides which tabs survive OnLoad, whether the nine print-level rows exist,
    ''' and which file names the save/load dialog offers.
    ''' </summary>
    Private m_MascaraNombreDisenyo As zModImpresionDeclaracions.enumMascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT
    ''' <summary>
    ''' Maps section code (Integer) to the PanelTexto shown for it. Only sections that survive the
    ''' filters in OnLoad are added.
    ''' </summary>
    Private ReadOnly m_hashPanelesSeccionesActivas As New Hashtable
    ''' <summary>
    ''' DataTable filter fragment that is ANDed into the associated-field query. When it is empty,
    ''' OnLoad does no per-application pruning.
    ''' </summary>
    Private m_FiltroAplicacion As String = ""
    ''' <summary>
    ''' Copy of the section table taken after pruning and height scaling. Loading a design starts
    ''' again from this copy.
    ''' </summary>
    Private m_SeccionesIniciales As zDsConfiguracionDisenyo.SeccionDataTable
    Private m_MostrandoTeclado As Boolean = False
    ''' <summary>
    ''' Nothing when the mask has no tester; the test button is shown only when this is set.
    ''' </summary>
    Private m_ProbadorDisenyo As ClsPruebaDeDisenyos.PruebaDisenyo
    Private mEslite As Boolean
    Private ReadOnly SS As New SplashEspere

    Private ReadOnly Property PanelSeccionActual() As PanelTexto
        Get
            ' Hashtable.Item returns Nothing for a missing key, so callers get Nothing, not an
            ' exception, when the active code has no panel.
            Return CType(m_hashPanelesSeccionesActivas.Item(m_CodSeccionActiva), PanelTexto)
        End Get
    End Property

    Private Sub FormDisenyoTickets_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Marks Alt+F4 as handled. The only shown path that closes the form is the exit button,
        ' which asks for confirmation first.
        If e.Alt = True And e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub
    Private Sub FormDisenyoTickets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hides the start-up splash in case OnLoad did not reach its own hide call.
        SS.zOcultar()
    End Sub
    Protected Overrides Sub OnLoad(e As EventArgs)
        ' The base OnLoad runs first, so Load handlers fire before the sections are read. Each
        ' panel is keyed by its own section code so that section rows can be matched to panels
        ' below.
        MyBase.OnLoad(e)

        'Carga del fichero XML
        Dim hash As New Hashtable From {
            {PanelTextoCabecera.zCodSeccion, PanelTextoCabecera},
            {PanelTextoTituloAnulaciones.zCodSeccion, PanelTextoTituloAnulaciones},
            {PanelTextoCabeceraNiveles.zCodSeccion, PanelTextoCabeceraNiveles},
            {PanelTextoPieNivel.zCodSeccion, PanelTextoPieNivel},
            {PanelTextoComentario.zCodSeccion, PanelTextoComentario},
            {PanelTextoLineas.zCodSeccion, PanelTextoLineas},
            {PanelTextoLineasFastFood.zCodSeccion, PanelTextoLineasFastFood},
            {PanelTextoLineasMenu.zCodSeccion, PanelTextoLineasMenu},
            {PanelTextoPie.zCodSeccion, PanelTextoPie},
            {PanelTextoSuplementos.zCodSeccion, PanelTextoSuplementos},
            {PanelTextoSubLineasAlbaran.zCodSeccion, PanelTextoSubLineasAlbaran},
            {PanelTextoSuplementosComent.zCodSeccion, PanelTextoSuplementosComent},
            {PanelTextoMenuComent.zCodSeccion, PanelTextoMenuComent},
            {PanelTextoTituloCambios.zCodSeccion, PanelTextoTituloCambios},
            {PanelTextoComentarioRepeticion.zCodSeccion, PanelTextoComentarioRepeticion},
            {PanelTextoTituloReclamacion.zCodSeccion, PanelTextoTituloReclamacion},
            {PanelTextoMatrizEntrega.zCodSeccion, PanelTextoMatrizEntrega},
            {PanelTextoLotes.zCodSeccion, PanelTextoLotes},
            {PanelTextoNSerie.zCodSeccion, PanelTextoNSerie},
            {PanelTextoPacks.zCodSeccion, PanelTextoPacks},
            {PanelTextoSuplementosPacks.zCodSeccion, PanelTextoSuplementosPacks}}


        ' The file is decrypted as it is read: CryptoStream wraps the file stream with the
        ' decryptor from Crypto, and ReadXml fills the typed dataset from the decrypted text.
        Using fs As New IO.FileStream(m_nombreCDS, IO.FileMode.OpenOrCreate, IO.FileAccess.Read)
            Using cs As New Security.Cryptography.CryptoStream(fs, zModImpresionDeclaracions.Crypto.DameDesencriptador(), Security.Cryptography.CryptoStreamMode.Read)
                Using DSXmlReducido As New IO.StreamReader(cs)
                    ZDsConfiguracionDisenyo.ReadXml(DSXmlReducido)
                    DSXmlReducido.Close()
                    DSXmlReducido.Dispose()
                    cs.Close()
                    cs.Dispose()
                    fs.Close()
                    fs.Dispose()
                End Using
            End Using
        End Using

        'Filtra las secciones que no cumplen el filtro del código de aplicación de aplicacion
        '
        If m_FiltroAplicacion.Length > 0 Then
            ' Sections are kept only if more than one associated field passes the application
            ' filter and is not barcode-only; a section with zero or one such field is deleted.
            ' For example, section 3 with a single matching field is removed.
            If Not mEslite Then
                ' Select() returns an array, so rows can be deleted while it is iterated without
                ' changing the collection being walked.
                For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion.Select()

                    If ZDsConfiguracionDisenyo.CamposAsociados.Select _
                            ("Seccion = " & sec.codSeccion.ToString & " AND " & m_FiltroAplicacion & " AND SoloCodigoBarras = 'FALSE'").Length <= 1 Then
                        sec.Delete()
                    End If
                Next
            Else
                ' In lite mode only sections with Tipo below 8 are tested, so sections with Tipo 8
                ' or more survive the application filter whatever fields they have.
                For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion.Select("Tipo <8")

                    If ZDsConfiguracionDisenyo.CamposAsociados.Select _
                            ("Seccion = " & sec.codSeccion.ToString & " AND " & m_FiltroAplicacion & " AND SoloCodigoBarras = 'FALSE'").Length <= 1 Then
                        sec.Delete()
                    End If
                Next
            End If


        End If

        'Eliminamos las secciones de codigos barra 
        For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion.Select("CodSeccion >= 50")
            ' Codes 50 and up are deleted whatever the filter, so no panel is wired for them.
            sec.Delete()
        Next

        For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion.Select("SeccionParent >0 and SeccionParent <> Codseccion")
            ' Removes child sections, meaning rows whose parent is set and differs from the row
            ' itself. Rows that are their own parent, or have parent 0, stay.
            sec.Delete()
        Next
        ' AcceptChanges makes the deletions final. Without it the deleted rows would still be in
        ' the table, and the loop below would fail when it read their fields.
        ZDsConfiguracionDisenyo.Seccion.AcceptChanges()

        For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion
            ' Stored heights are reduced by integer division to panel rows, for example 60 becomes
            ' 12 and 14 becomes 2. Because the baseline copy is taken after this step, it already
            ' holds the scaled values.
            sec.AlturaMM = sec.AlturaMM \ 5
            ' The panel is found through the local hash built above, so every surviving section
            ' code needs a matching entry there for the following assignments to succeed.
            Dim pt As PanelTexto = DirectCast(hash(sec.codSeccion), PanelTexto)
            m_hashPanelesSeccionesActivas.Add(sec.codSeccion, pt)

            ' A translation code greater than zero replaces the stored section name; otherwise the
            ' name from the file is used.
            If sec.CodTraduc > 0 Then
                sec.NombreSeccion = Traducs.Traduc(sec.CodTraduc)
            End If

            pt.zNombreSeccion = sec.NombreSeccion
            pt.zFilas = sec.AlturaMM
            pt.zFormCamposAsociados = m_formCamposAsociados
            ' SeccionSeleccionada tracks which panel is current, and ControlesModificados triggers
            ' a rebind of the touch keyboard.
            AddHandler pt.SeccionSeleccionada, AddressOf Me.SeccionSeleccionada
            AddHandler pt.ControlesModificados, AddressOf Me.RefrescarControlesTeclado
        Next sec

        ' Copy() makes an independent table, so later edits and the Clear in the load path do not
        ' reach this baseline.
        m_SeccionesIniciales = CType(ZDsConfiguracionDisenyo.Seccion.Copy(), zDsConfiguracionDisenyo.SeccionDataTable)
        ' Only the footer panel is read here, because the width handler keeps all panels at the
        ' same width.
        Me.TextBoxCaracteresAnchura.Text = PanelTextoPie.zCaracteres.ToString

        m_formCamposAsociados.NombreCDS = m_nombreCDS
        m_formCamposAsociados.MascaraNombreDisenyo = m_MascaraNombreDisenyo
        m_formCamposAsociados.FiltroAplicacion = m_FiltroAplicacion
        m_formCamposAsociados.StartPosition = FormStartPosition.Manual
        ' Puts the associated-fields form at the right edge, 2 pixels in, at the height of the
        ' first layout row, converted to screen coordinates. For example, with a form width of
        ' 1024 and a child width of 300, client x is 722.
        m_formCamposAsociados.Location = Me.PointToScreen(New Point(Width - m_formCamposAsociados.Width - 2, CInt(TableLayoutPanel1.RowStyles(0).Height)))

        'Bind de las opciones serie
        OpcionesSerieBindingSource.DataSource = m_OpcionesSerie

        'Eliminamos los paneles que no se correspondan con este diseño
        For Each P As PanelTexto In hash.Values
            ' Panels whose section was pruned are removed, and so is every container they leave
            ' empty. Each pass removes C from its parent and then moves up to that parent,
            ' stopping at the first ancestor that still holds other controls. For example, a panel
            ' that is the only child of a flow layout also takes the flow layout with it.
            If Not m_hashPanelesSeccionesActivas.ContainsValue(P) Then
                Dim C As Control = P
                Do
                    Dim P2 = C.Parent
                    P2.Controls.Remove(C)
                    C = P2
                Loop While C.Controls.Count = 0

            End If
        Next
        If m_MascaraNombreDisenyo <> zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDMAT Then
            ' The matrix-control tab is kept only for the TSDMAT mask.
            TabControlSecciones.TabPages.Remove(TabMatrizDeControl)
        End If
        ' The local hash is no longer needed; only m_hashPanelesSeccionesActivas is used from here
        ' on.
        hash.Clear()
        'Tabs de cocina
        If m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
            ' Kitchen designs get exactly nine print levels, coded 1 to 9, with blank
            ' descriptions. Save and test read rows 0 to 8, so they depend on these nine rows
            ' existing.
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(1, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(2, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(3, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(4, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(5, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(6, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(7, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(8, "")
            ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(9, "")
            If mEslite Then
                ' In lite mode the comment/supplement ordering group is hidden, but the tab it
                ' sits on stays.
                GroupBoxOpcCocComentSup.Visible = False
            End If
        Else
            'Quitamos los tabs
            TabControlSecciones.TabPages.Remove(TabOpciones)
            ' Designs other than kitchen ones lose both the options tab and the print-levels tab.
            TabControlSecciones.TabPages.Remove(TabNivelesImpresion)
        End If
        ' Ends the splash that the constructor started.
        SS.zHide()

    End Sub
    ''' <summary>
    ''' In SelectNextControl the arguments are forward, tab-stop-only, nested and wrap, so focus
    ''' moves in tab order and wraps at either end. Down, Right and Enter go forward; Up and Left go
    ''' back.
    ''' </summary>
    Private Sub CambioFocoConTeclas(sender As Object, e As KeyEventArgs)
        If e.KeyData = Keys.Down Or e.KeyData = Keys.Right Or e.KeyData = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Me.ActiveControl.Focus()
        End If
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Left Then
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
            Me.ActiveControl.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked panel as current and calls SeleccionPanelActivado on every other active
    ''' panel. The clicked panel itself is skipped by reference.
    ''' </summary>
    Private Sub SeccionSeleccionada(ByVal pt As PanelTexto)
        m_CodSeccionActiva = pt.zCodSeccion

        For Each ptActivo As PanelTexto In m_hashPanelesSeccionesActivas.Values
            If Not ReferenceEquals(pt, ptActivo) Then
                ptActivo.SeleccionPanelActivado()
            End If
        Next ptActivo

        ' EndEdit commits pending edits, such as a typed height, to the row of the previously
        ' selected section before the binding source moves to the new section's row.
        SeccionBindingSource.EndEdit()
        SeccionBindingSource.Position = SeccionBindingSource.Find("CodSeccion", pt.zCodSeccion)

    End Sub

    ''' <summary>
    ''' Runs both when a section is picked and when the height box loses focus. It copies the
    ''' current row's AlturaMM into the matching panel's row count.
    ''' </summary>
    Private Sub SeccionComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeccionComboBox.SelectedIndexChanged, AlturaMMMaskedTextBox.LostFocus

        ' Guards calls that arrive during designer set-up, before OnLoad has filled the panel map.
        If m_hashPanelesSeccionesActivas.Count = 0 Then Exit Sub

        Dim drv As DataRowView = DirectCast(SeccionBindingSource.Current, DataRowView)
        If (drv Is Nothing) Then Exit Sub

        Dim panel As PanelTexto = DirectCast(m_hashPanelesSeccionesActivas(drv("CodSeccion")), PanelTexto)
        Dim alt = CInt(drv("AlturaMM"))
        ' The keyboard rebind is costly, so it runs only when the height actually changes.
        If panel.zFilas <> alt Then
            panel.zFilas = CInt(drv("AlturaMM"))
            RefrescarControlesTeclado()
        End If

    End Sub

    Private Sub TextBoxCaracteresAnchura_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCaracteresAnchura.LostFocus

        Dim nuevoValor As Integer
        ' Text that does not parse as an integer puts the current panel's width back into the box.
        If Not Integer.TryParse(TextBoxCaracteresAnchura.Text, nuevoValor) Then
            TextBoxCaracteresAnchura.Text = CStr(PanelSeccionActual.zCaracteres)
            Return
        End If

        ' Only the first panel that the enumeration yields is compared. If it already has the new
        ' width, the method returns; otherwise the loop exits and every panel is set below. With
        ' no active panels, both loops are skipped.
        For Each pt As PanelTexto In m_hashPanelesSeccionesActivas.Values
            If pt.zCaracteres <> nuevoValor Then Exit For
            Return
        Next

        ' Width is kept the same across all panels, which is why save and test can take the paper
        ' width from any single panel.
        For Each pt As PanelTexto In m_hashPanelesSeccionesActivas.Values
            pt.zCaracteres = nuevoValor
        Next

        RefrescarControlesTeclado()
    End Sub

    Private Sub CaracteresExpandidosTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CaracteresExpandidosTextBox.LostFocus
        Dim nuevoValor As Integer
        ' Text that does not parse, or a value above the current panel's normal width, puts the
        ' current expanded value back. For example, with a width of 40, typing 48 is rejected.
        If Not Integer.TryParse(CaracteresExpandidosTextBox.Text, nuevoValor) Then
            CaracteresExpandidosTextBox.Text = CStr(PanelSeccionActual.zCaracteresExpandida)
            Return
        End If

        If nuevoValor > PanelSeccionActual.zCaracteres Then
            CaracteresExpandidosTextBox.Text = CStr(PanelSeccionActual.zCaracteresExpandida)
            Return
        End If

        ' The footer panel stands in for all panels, because every panel is set to the same
        ' expanded width below.
        Dim expandida = PanelTextoPie.zCaracteresExpandida

        If expandida = nuevoValor Then Return

        For Each pt As PanelTexto In m_hashPanelesSeccionesActivas.Values
            pt.zCaracteresExpandida = nuevoValor
        Next

        RefrescarControlesTeclado()
    End Sub

    Private Sub SlipPrinterCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SlipPrinterCheckBox.CheckedChanged
        ' The lines-per-page box and its label are shown only while slip printing is checked.
        LineasPorPaginaTextBox.Visible = SlipPrinterCheckBox.Checked
        LabelLineasXPagina.Visible = SlipPrinterCheckBox.Checked

    End Sub

    Private Sub RefrescarControlesTeclado()
        ' Rebinds only while the keyboard is on; the old bindings are cleared first so that
        ' controls recreated by the panels are picked up.
        If m_fTecladoTactil.zActivo Then

            m_fTecladoTactil.EliminarControlesAsociados()
            m_fTecladoTactil.zEnlazarFormularioATeclado(Me)
        End If
    End Sub

    Private Sub ZBotonTecladoTactil_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ZBotonTecladoTactil.Click

        ' Each click toggles the keyboard. When it is turned on, the keyboard is rebound before
        ' zActivo is set, so it starts with the current controls.
        m_MostrandoTeclado = Not m_MostrandoTeclado

        If Not m_MostrandoTeclado Then
            m_fTecladoTactil.zActivo = False
            ZBotonTecladoTactil.ForeColor = Color.Black
            ZBotonTecladoTactil.Refresh()
        Else
            ZBotonTecladoTactil.ForeColor = Color.Red
            ZBotonTecladoTactil.Refresh()
            m_fTecladoTactil.EliminarControlesAsociados()
            m_fTecladoTactil.zEnlazarFormularioATeclado(Me)
            m_fTecladoTactil.zActivo = True
        End If

    End Sub

    Private Sub ButtonGuardar_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ZBotonGuardar.Click

        ' EndEdit pushes pending text-box values into m_OpcionesSerie before Copias is checked.
        OpcionesSerieBindingSource.EndEdit()
        ' A design with fewer than one copy is refused before the file dialog opens.
        If m_OpcionesSerie.Copias < 1 Then
            zInterCU.MessageBoxOk(Traducs.Traduc(13506),
                    MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio)
            Exit Sub
        End If

        Using fgcd As New FormGuardarCargarDisenyoImpresion
            fgcd.zAccionFormulario = FormGuardarCargarDisenyoImpresion.enumAccionFormulario.Guardar
            fgcd.zMascaraNombreFichero = m_MascaraNombreDisenyo

            ' Cancelling the dialog leaves the design unchanged and nothing is written.
            If fgcd.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If

            ' Elements from every active panel go into one list; the section table passed
            ' alongside tells the design which section each belongs to.
            Dim listaElementos As New List(Of zIImpresionElementos)
            For Each p As PanelTexto In m_hashPanelesSeccionesActivas.Values
                listaElementos.AddRange(p.ObtenerElementos)
            Next

            Dim AlturaMatInutil As Integer = 0

            ' Paper width is the current panel's character count and height is 0. This relies on
            ' all panels sharing one width; PanelSeccionActual must resolve to a panel here.
            Dim papel As New zModImpresionDeclaracions.PapelesDefinidos.Papel("PapelSerie", New Size(PanelSeccionActual.zCaracteres, AlturaMatInutil))

            Dim disenyo = zClsImpresion.DisenyoDesdeListaElementos(listaElementos, ZDsConfiguracionDisenyo.Seccion, papel)

            disenyo.OpSerie = m_OpcionesSerie
            'Guardar los nombres de los niveles de impresión
            If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
                NivelesImpresionBindingSource.EndEdit()
                ' AcceptChanges after EndEdit commits grid edits to the level rows before they are
                ' read.
                ZDsConfiguracionDisenyo.NivelesImpresion.AcceptChanges()
                ' Upper bound 8 gives nine slots, one for each level row added in OnLoad. A DBNull
                ' description is saved as an empty string.
                Dim aMatNivelImpresion(8) As String
                For z As Integer = 0 To 8
                    If IsDBNull(ZDsConfiguracionDisenyo.NivelesImpresion.Rows(z).Item("Descripcion")) Then
                        aMatNivelImpresion(z) = ""
                    Else
                        aMatNivelImpresion(z) = CStr(ZDsConfiguracionDisenyo.NivelesImpresion.Rows(z).Item("Descripcion"))
                    End If
                Next
                disenyo.NivelesDisenyo = aMatNivelImpresion
            End If

            zClsImpresion.GuardarDisenyo(fgcd.zFicheroSeleccionado, disenyo)

            ' The label keeps its text up to and including the first colon, followed by a space
            ' and the file name after the last backslash. For example, "Name: old" with
            ' "C:\dis\t1.xml" becomes "Name: t1.xml". With no colon, IndexOf gives -1, so
            ' idxPuntos is 0 and the label becomes " t1.xml".
            Dim idxPuntos As Integer = Me.LabelNombreDisenyo.Text.IndexOf(CChar(":")) + 1
            Dim fich = fgcd.zFicheroSeleccionado
            fich = " " & fich.Substring(fich.LastIndexOf("\"c) + 1)

            Me.LabelNombreDisenyo.Text = LabelNombreDisenyo.Text.Substring(0, idxPuntos) & fich
        End Using

    End Sub

    Private Sub ButtonCargar_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ZBotonCargar.Click

        'Elegimos el nombre del diseño que vamos a cargar
        Using fgcd As New FormGuardarCargarDisenyoImpresion
            fgcd.zAccionFormulario = FormGuardarCargarDisenyoImpresion.enumAccionFormulario.Cargar
            fgcd.zMascaraNombreFichero = m_MascaraNombreDisenyo
            ' Cancelling the dialog leaves the current design untouched.
            If fgcd.ShowDialog = DialogResult.Cancel Then Exit Sub

            Dim listaElementosActuales As New List(Of zIImpresionElementos)
            For Each p As PanelTexto In m_hashPanelesSeccionesActivas.Values
                listaElementosActuales.AddRange(p.ObtenerElementos)
            Next

            ' The overwrite question is asked only when the panels already hold elements;
            ' answering No keeps the current design.
            If listaElementosActuales.Count > 0 AndAlso zInterCU.MessageBoxQuestion(Traducs.Traduc(11417) & Environment.NewLine & Traducs.Traduc(11418),
                MessageBoxDefaultButton.Button2,
                zMsgBox.EstiloBasico.Medio) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Dim DisenyoCargado = zClsImpresion.CargarDisenyoDesdeXML(fgcd.zFicheroSeleccionado)

            ' The section table goes back to the start-up baseline, with its scaled heights and
            ' translated names. AcceptChanges after Clear drops the rows fully, so Merge adds the
            ' baseline rows instead of matching them to deleted ones.
            ZDsConfiguracionDisenyo.Seccion.Clear()
            ZDsConfiguracionDisenyo.Seccion.AcceptChanges()
            ZDsConfiguracionDisenyo.Seccion.Merge(m_SeccionesIniciales)
            ZDsConfiguracionDisenyo.Seccion.AcceptChanges()

            For Each sec As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion
                ' Heights come from the loaded file for each section it contains; sections missing
                ' from the file keep their baseline height.
                Dim secSerieCargado As zDsConfiguracionDisenyo.SeccionRow = DisenyoCargado.SeccionesDisenyo.FindBycodSeccion(sec.codSeccion)
                If secSerieCargado IsNot Nothing Then
                    sec.AlturaMM = secSerieCargado.AlturaMM
                End If
            Next sec

            ' The tabs are hidden and the splash shown while panels are cleared and refilled; both
            ' are restored at the end.
            TabControlSecciones.Visible = False

            m_SplashEspere.zMostrar()

            For Each Pan As PanelTexto In m_hashPanelesSeccionesActivas.Values
                Pan.BorrarPanel()
            Next
            ' The loaded paper width is applied both to the width box and to every panel.
            TextBoxCaracteresAnchura.Text = CStr(DisenyoCargado.PapelDisenyo.AnchuraPapel)
            'Para cada sección
            For Each drv As zDsConfiguracionDisenyo.SeccionRow In ZDsConfiguracionDisenyo.Seccion
                ' Section rows without an active panel give Nothing and are skipped.
                Dim Pan As PanelTexto = CType(m_hashPanelesSeccionesActivas.Item(drv.codSeccion), PanelTexto)
                If Pan IsNot Nothing Then
                    Pan.zFilas = CInt(drv.Item("AlturaMM"))                 'Actualizamos la altura en filas
                    Pan.zCaracteres = DisenyoCargado.PapelDisenyo.AnchuraPapel
                End If
            Next
            'Actualizamos los valores de las condiciones de Slip Printer, Saltos a logo en Matriz de Entrega, etc.
            If DisenyoCargado.OpSerie Is Nothing Then
                ' A file without series options gets new default options. In that case the slip
                ' controls keep their current visibility.
                m_OpcionesSerie = New zClsImpresion.OpcionesSerie
            Else
                m_OpcionesSerie = DisenyoCargado.OpSerie
                LineasPorPaginaTextBox.Visible = DisenyoCargado.OpSerie.SlipPrinter
                LabelLineasXPagina.Visible = DisenyoCargado.OpSerie.SlipPrinter
            End If
            ' The binding source must point at the new options object; otherwise the controls
            ' would keep editing the object that was replaced.
            OpcionesSerieBindingSource.DataSource = m_OpcionesSerie
            'Niveles de impresión

            If m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
                'Niveles de impresion
                ZDsConfiguracionDisenyo.NivelesImpresion.Clear()
                If DisenyoCargado.NivelesDisenyo Is Nothing Then
                    ' An older file without level names gets nine blanks, so the loop below can
                    ' always read indexes 0 to 8.
                    DisenyoCargado.NivelesDisenyo = {"", "", "", "", "", "", "", "", ""}
                End If
                For z As Integer = 0 To 8
                    ZDsConfiguracionDisenyo.NivelesImpresion.AddNivelesImpresionRow(CShort(z + 1), DisenyoCargado.NivelesDisenyo(z))
                Next
            End If

            For Each pt As PanelTexto In m_hashPanelesSeccionesActivas.Values
                'Borramos los paneles
                pt.BorrarPanel()
                ' The panels are cleared again and the loaded expanded width is applied before
                ' elements are inserted.
                pt.zCaracteresExpandida = m_OpcionesSerie.CaracteresExpandidos
            Next

            'Introducimos los elementos de la matriz
            Dim codSeccionValida As Integer = m_CodSeccionActiva
            For Each elementosSeccion In DisenyoCargado.ListaElementos().Values
                For Each el In elementosSeccion
                    ' m_CodSeccionActiva is switched per element so that PanelSeccionActual
                    ' returns that element's panel. Elements whose section is not active give
                    ' Nothing and are dropped.
                    m_CodSeccionActiva = el.zCodSeccion
                    If PanelSeccionActual IsNot Nothing Then
                        PanelSeccionActual.InsertaElemento(el)
                        codSeccionValida = m_CodSeccionActiva
                    End If
                Next el
            Next
            ' The active code is reset to the last section that actually received an element, or
            ' to the previous active code if none did, so PanelSeccionActual still resolves to a
            ' live panel.
            m_CodSeccionActiva = codSeccionValida

            Dim idxPuntos As Integer = Me.LabelNombreDisenyo.Text.IndexOf(CChar(":")) + 1
            Dim fich = fgcd.zFicheroSeleccionado
            fich = " " & fich.Substring(fich.LastIndexOf("\"c) + 1)
            TabControlSecciones.Visible = True
            m_SplashEspere.zOcultar()
            Me.LabelNombreDisenyo.Text = LabelNombreDisenyo.Text.Substring(0, idxPuntos) & fich
        End Using
    End Sub

    Private Sub TellaNoBotonAyuda_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles TellaNoBotonAyuda.Click

        zClsAyuda.Mostrar(905)

    End Sub

    Private Sub ButtonSalir_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ZBotonSalir.Click

        Dim dr As DialogResult

        dr = zInterCU.MessageBoxQuestion(Traducs.Traduc(11503),
            MessageBoxDefaultButton.Button2,
            zMsgBox.EstiloBasico.Medio)

        ' Any answer other than No closes the form.
        If dr <> Windows.Forms.DialogResult.No Then
            Me.Close()
        End If

    End Sub

    Private Sub FlowLayout_Resize(ByVal sender As System.Object, ByVal e As EventArgs) _
    Handles FlowLayoutPanel1.Resize, FlowLayoutLineas.Resize, FlowLayoutLineasNiveles.Resize, FlowLayoutPanelOpcionesCocinaCabeceras.Resize
        ' Centres the resized panel horizontally in its parent and keeps its Y position. For
        ' example, with a parent width of 801 and a panel width of 500, CInt(150.5) rounds to even
        ' and gives 150.
        Dim flp As Control = DirectCast(sender, Control)

        If flp.Parent IsNot Nothing Then flp.Location = New Point(CInt((flp.Parent.Width - flp.Width) / 2), flp.Location.Y)
    End Sub

    ''' <summary>
    ''' Must run between construction and OnLoad, because OnLoad reads the file path, filter, mask
    ''' and lite flag set here. The constructor hides the test button; it is shown again only when a
    ''' tester is given.
    ''' </summary>
    Private Sub ZInicializarDisenyo(ByVal Nombrecds As String, ByVal FiltroAplicacion As String, ByVal Mascara As zModImpresionDeclaracions.enumMascaraNombreDisenyo, ByVal ProbadorDeDisenyo As ClsPruebaDeDisenyos.PruebaDisenyo, ByVal PermiteSlip As Boolean, esLite As Boolean)
        m_MascaraNombreDisenyo = Mascara
        m_nombreCDS = Nombrecds
        m_FiltroAplicacion = FiltroAplicacion
        m_ProbadorDisenyo = ProbadorDeDisenyo
        BotonNaranjaProbar.Visible = (m_ProbadorDisenyo IsNot Nothing)
        SlipPrinterCheckBox.Visible = PermiteSlip
        mEslite = esLite
    End Sub
    Public Shared Function DameNuevoForm(ByVal Mascara As zModImpresionDeclaracions.enumMascaraNombreDisenyo,
                                          ByVal strAplicacion As String,
                                          ByVal PruebaFact As ClsPruebaDeDisenyos.PruebasFactory) As FormDisenyoTickets
        Dim filtroAplicacion$ = ""
        ' By default, slip printing is allowed only for ALBMAT. The ticket masks below replace
        ' this value.
        Dim permiteSlip As Boolean = (Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBMAT)
        Dim EsLite As Boolean = False

        ' For these five masks the application code decides the filter, slip and lite settings.
        ' Integer.Parse throws if strAplicacion is not numeric. For other masks the filter stays
        ' empty, so OnLoad keeps all sections.
        If Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT _
            Or Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT _
            Or Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT _
            Or Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREMAT _
            Or Mascara = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
            filtroAplicacion = zModImpresionDeclaracions.DameFiltroPorAplicacion(strAplicacion)
            Dim ap As Integer = Integer.Parse(strAplicacion)
            ' Applications 1, 3 and 5 allow slip printing, and application 6 is the lite variant.
            permiteSlip = (ap = 1 Or ap = 3 Or ap = 5)
            EsLite = (ap = 6)

        End If

        Return FormDisenyoTickets.DameNuevoFormModulado(Mascara, filtroAplicacion, PruebaFact, permiteSlip, EsLite)

    End Function
    Private Shared Function DameNuevoFormModulado(ByVal Mascara As zModImpresionDeclaracions.enumMascaraNombreDisenyo,
                                                  ByVal strFiltroAplicacion As String,
                                                  ByVal PruebaDisenyo As ClsPruebaDeDisenyos.PruebasFactory,
                                                  ByVal PermiteSlip As Boolean,
                                                  ByVal EsLite As Boolean) As FormDisenyoTickets
        Dim strFich = zModImpresionDeclaracions.RutaFicheroCDS(Mascara)

        ' When the configuration file is missing, the user sees an error naming the path and the
        ' caller receives Nothing instead of a form.
        If Not System.IO.File.Exists(strFich) Then
            zInterCU.MessageBoxOk(Traducs.Traduc(11467) & " " & strFich, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio)
            Return Nothing
        End If

        Dim fdt As New FormDisenyoTickets
        ' The tester is taken from the factory for this mask. PruebaDisenyo must therefore be
        ' non-null, although DamePruebas may return Nothing, which hides the test button.
        fdt.ZInicializarDisenyo(strFich, strFiltroAplicacion, Mascara, PruebaDisenyo.DamePruebas(Mascara), PermiteSlip, EsLite)
        Return fdt
    End Function

    ''' <summary>
    ''' Overridable and called from the constructor after InitializeComponent. The item indexes
    ''' assume the fixed order of the option sets defined in the designer.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        With Me.UltraOptionSet1
            .Items(0).DisplayText = Traducs.Traduc(11220)                               'Por comanda
            .Items(1).DisplayText = Traducs.Traduc(11222)                               'Por Nivel
            .Items(2).DisplayText = Traducs.Traduc(11221)                               'Por línea
        End With

        'Opciones fijacion colores rojos
        With Me.UltraOptionSetRojoAnulaciones
            .Items(0).DisplayText = Traducs.Traduc(11223)                               'Según diseño
            .Items(1).DisplayText = Traducs.Traduc(11210)                               'Cabecera rojo
            .Items(2).DisplayText = Traducs.Traduc(11216)                               'Líneas rojo
            .Items(3).DisplayText = Traducs.Traduc(11211)                               'Cabecera y líneas rojo
        End With
        With Me.UltraOptionSetRojoCambios
            .Items(0).DisplayText = Traducs.Traduc(11223)                               'Según diseño
            .Items(1).DisplayText = Traducs.Traduc(11210)                               'Cabecera rojo
            .Items(2).DisplayText = Traducs.Traduc(11216)                               'Líneas rojo
            .Items(3).DisplayText = Traducs.Traduc(11211)                               'Cabecera y líneas rojo
        End With
        'Orden Comentarios/Suplementos
        With Me.UltraOptionSetordenComentSupl
            .Items(0).DisplayText = Traducs.Traduc(11214)                                         '    "Imprimir primero comentarios"
            .Items(1).DisplayText = Traducs.Traduc(11215)                                         '    "Imprimir primero suplementos"
        End With

        'Botones parte inferior
        Me.TellaNoBotonAyuda.Text = Traducs.Traduc(583)                                               '    "Ayuda"
        ' This caption has its first letter capitalised, unlike the other buttons, which use their
        ' translations as they are.
        Me.ZBotonTecladoTactil.Text = zClsString.PrimeraEnMayusculas(Traducs.Traduc(2302))         '    "Teclado"
        Me.ZBotonGuardar.Text = Traducs.Traduc(2484)                                               '    "Guardar"
        Me.ZBotonSalir.Text = Traducs.Traduc(608)                                                  '    "Salir"
        Me.ZBotonCargar.Text = Traducs.Traduc(623)                                                 '    "Cargar"

        'Parte Superior del formulario
        Me.CopiasLabel1.Text = Traducs.Traduc(11477)                                               '    "COPIAS"
        Me.EspaciosMargenLabel.Text = Traducs.Traduc(11480)                                        '    "ESPACIOS DE MÁRGEN"
        Me.AlturaMMLabel.Text = Traducs.Traduc(11481)                                              '    "FILAS"
        Me.SaltosLogoLabel.Text = Traducs.Traduc(11493)                                            '    "SALTOS LOGO"

        '"Opciones"
        Me.TabOpciones.Text = Traducs.Traduc(13010)

        'Secciones del report
        Me.GroupBoxOpcCocAnulaciones.Text = Traducs.Traduc(1158)                                   '    "Anulaciones"
        Me.GroupBoxOpcCocCambios.Text = Traducs.Traduc(11212)                                      '    "Cambios"
        Me.GroupBoxOpcCocCabecera.Text = Traducs.Traduc(11213)                                     '    "Imprimir Cabecera"
        Me.GroupBoxOpcCocComentSup.Text = Traducs.Traduc(11219)                                    '    "Orden Comentarios/Suplementos"
        Me.LabelSecciones.Text = Traducs.Traduc(11365)                                             '    "Secciones"
        Me.TabCabecera.Text = Traducs.Traduc(11474)                                                '    "Cabecera"
        Me.Label3.Text = Traducs.Traduc(11475)                                                     '    "CARACTERES ANCHURAS"
        Me.Label4.Text = Traducs.Traduc(11476)                                                     '    "CARACTERES EXPANDIDOS"
        Me.Text = Traducs.Traduc(11478)
        Me.LabelTitulo.Text = Traducs.Traduc(11479)                                                '    "DISEÑO MATRICIAL"

        Me.ImprimirLogoCheckBox.Text = Traducs.Traduc(11482)                                       '    "IMPRIMIR LOGO"
        Me.TabLineas.Text = Traducs.Traduc(11483)                                                  '    "LINEAS"
        Me.LabelLineasXPagina.Text = Traducs.Traduc(11484)                                         '    "LINEAS POR PÁGINA"
        Me.TabMatrizDeControl.Text = Traducs.Traduc(11485)                                         '    "MATRIZ DE CONTROL"
        Me.TabNivelesImpresion.Text = Traducs.Traduc(11486)                                        '    "NIVELES DE IMPRESIÓN"
        Me.NoImprimirLineasEnBlancoCheckBox.Text = Traducs.Traduc(11487)                           '    "NO IMPRIMIR LÍNEAS EN BLANCO"
        Me.LabelNombreDisenyo.Text = Traducs.Traduc(11488)                                         '    "NOMBRE DEL DISEÑO"
        Me.TabPie.Text = Traducs.Traduc(11489)                                                     '    "PIE"
        Me.Label6.Text = Traducs.Traduc(11491)                                                     '    "SALTOS FINAL"
        Me.Label7.Text = Traducs.Traduc(11492)                                                     '    "SALTOS INICIO"
        Me.SlipPrinterCheckBox.Text = Traducs.Traduc(11494)                                        '    "SLIP PRINTER"
        Me.SubstituirCerosXBlancosCheckBox.Text = Traducs.Traduc(11495)                            '    "SUSTITUIR 0 POR BLANCOS"

        'Nombres de las secciones de los Panels
        Me.PanelTextoCabecera.zNombreSeccion = Traducs.Traduc(11474)                               '    "Cabecera"
        Me.PanelTextoLineas.zNombreSeccion = Traducs.Traduc(11483)                                 '    "Líneas"
        Me.PanelTextoComentario.zNombreSeccion = Traducs.Traduc(1567)                              '    "Comentarios"
        Me.PanelTextoSubLineasAlbaran.zNombreSeccion = Traducs.Traduc(12398)                       '    "Líneas de  Detalle Albarán"
        Me.PanelTextoLineasMenu.zNombreSeccion = Traducs.Traduc(12399)                             '    "Líneas Menú"
        Me.PanelTextoMenuComent.zNombreSeccion = Traducs.Traduc(12400)                             '    "Comentarios Menú"
        Me.PanelTextoLineasFastFood.zNombreSeccion = Traducs.Traduc(12401)                         '    "Líneas Fast-Food"
        Me.PanelTextoSuplementos.zNombreSeccion = Traducs.Traduc(1298)                             '    "Suplementos"
        Me.PanelTextoSuplementosComent.zNombreSeccion = Traducs.Traduc(12402)                      '    "Comentarios Suplementos"
        Me.PanelTextoPacks.zNombreSeccion = Traducs.Traduc(15368)                                  '    "Líneas de Packs"
        Me.PanelTextoSuplementosPacks.zNombreSeccion = Traducs.Traduc(15603)                       '    "Suplementos de pack"
        Me.PanelTextoPie.zNombreSeccion = Traducs.Traduc(11489)                                    '    "Pie"

        Me.PanelTextoCabeceraNiveles.zNombreSeccion = Traducs.Traduc(12403)                        '    "Cabecera Nivel"
        Me.PanelTextoPieNivel.zNombreSeccion = Traducs.Traduc(12404)                               '    "Pie de Nivel"
        Me.PanelTextoComentarioRepeticion.zNombreSeccion = Traducs.Traduc(12405)                   '    "Comentario Repetición"
        Me.PanelTextoTituloAnulaciones.zNombreSeccion = Traducs.Traduc(12406)                      '    "Título Cabecera Anulaciones"
        Me.PanelTextoTituloCambios.zNombreSeccion = Traducs.Traduc(12407)                          '    "Título Cabecera Cambios"
        Me.PanelTextoTituloReclamacion.zNombreSeccion = Traducs.Traduc(12408)                      '    "Título Cabecera Reclamación"
        Me.PanelTextoMatrizEntrega.zNombreSeccion = Traducs.Traduc(11485)                          '    "Matriz de Entrega"
        Me.CopiasMatrizEntregaLabel.Text = Traducs.Traduc(11359)                                   '    "COPIAS"

    End Sub

    ''' <summary>
    ''' Band 0 must contain columns named CodNivel and Descripcion, matching the print-level table
    ''' in the dataset.
    ''' </summary>
    Private Sub TraducirFlex()
        'Formatos para el grid
        With Me.NivelesImpresionUltraGrid.DisplayLayout.Bands(0)
            .Columns("CodNivel").Header.Caption = Traducs.Traduc(11217)                        '    "Nivel"
            .Columns("Descripcion").Header.Caption = Traducs.Traduc(51)                        '    "Descripción"
        End With

    End Sub

    Private Sub BotonNaranjaProbar_Click(sender As Object, e As EventArgs) Handles BotonNaranjaProbar.Click
        ' Builds the design exactly as save does, but without the file dialog, and passes it to
        ' the tester instead of writing it to a file.
        OpcionesSerieBindingSource.EndEdit()
        If m_OpcionesSerie.Copias < 1 Then
            zInterCU.MessageBoxOk(Traducs.Traduc(13506),
                    MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio)
            Exit Sub
        End If

        Dim listaElementos As New List(Of zIImpresionElementos)
        For Each p As PanelTexto In m_hashPanelesSeccionesActivas.Values
            listaElementos.AddRange(p.ObtenerElementos)
        Next

        Dim AlturaMatInutil As Integer = 0

        Dim papel As New zModImpresionDeclaracions.PapelesDefinidos.Papel("PapelSerie", New Size(PanelSeccionActual.zCaracteres, AlturaMatInutil))

        Dim disenyo = zClsImpresion.DisenyoDesdeListaElementos(listaElementos, ZDsConfiguracionDisenyo.Seccion, papel)

        disenyo.OpSerie = m_OpcionesSerie
        'Guardar los nombres de los niveles de impresión
        If Me.m_MascaraNombreDisenyo = zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT Then
            NivelesImpresionBindingSource.EndEdit()
            ZDsConfiguracionDisenyo.NivelesImpresion.AcceptChanges()
            ' The nine slots start empty and are filled only where a description is present, which
            ' gives the same result as save's DBNull check.
            Dim aMatNivelImpresion() As String = {"", "", "", "", "", "", "", "", ""}
            For z As Integer = 0 To 8
                If Not IsDBNull(ZDsConfiguracionDisenyo.NivelesImpresion.Rows(z).Item("Descripcion")) Then
                    aMatNivelImpresion(z) = CStr(ZDsConfiguracionDisenyo.NivelesImpresion.Rows(z).Item("Descripcion"))
                End If
            Next
            disenyo.NivelesDisenyo = aMatNivelImpresion
        End If

        ' An empty result from the tester means the design passed; any other text is shown to the
        ' user as the error.
        Dim strError = m_ProbadorDisenyo.ProbarDisenyo(disenyo)
        If strError <> "" Then
            zInterCU.MessageBoxOk(strError, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio)
        Else
            zInterCU.MessageBoxOk(Traducs.Traduc(22519), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio)

        End If

    End Sub

End Class
