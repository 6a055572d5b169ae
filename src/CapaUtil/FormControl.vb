' Drives the control panel of a print-design editor whose drawing surface is the PanelEdicion of
' the linked FormDisenyo. On Load it decrypts and reads the section catalogue into
' DataSetConfigDisenyo, drops sections the application filter excludes and keeps a snapshot of
' them. It then lets the user choose paper and section, rejecting paper or section sizes that
' would push placed PanelResize elements out of bounds. Designs are loaded from and saved to files
' through zClsImpresion. EstablecerMascaraYFiltro, zEstablecerMascaraNombreDisenyo and the
' FormDisenyo property must be set before Load, because Load and every button read them.
Imports CapaUtil.zModImpresionDeclaracions
Imports CapaUtil.zClsImpresion
Imports CapaUtil.PanelResize
Imports Traducs.Traducs

Imports System.IO
Imports System.Security.Cryptography

Public Class FormControl
    Inherits FormBaseVisual

#Region "Propiedades"
    ''' <summary>
    ''' Built in Load from the name mask and bound to the paper combo; loading a design looks up its
    ''' paper here by name.
    ''' </summary>
    Private Papeles As PapelesDefinidos
    ''' <summary>
    ''' Kitchen print options attached to every saved or tested design; loading a design replaces
    ''' the object and the options dialog edits it in place.
    ''' </summary>
    Private m_OpcionesCLP As OpcionesCLP = New OpcionesCLP()
    Private m_nombreCDS As String
    ''' <summary>
    ''' Last paper index that passed validation, so a rejected paper change can put the combo back.
    ''' </summary>
    Private indicePapelAnterior As Integer
    Private WithEvents FrmDisenyo As FormDisenyo
    ''' <summary>
    ''' Picks the paper list, which extra controls Load shows and whether the nine print-level rows
    ''' (COCDRV) are kept; stays TIBDRV unless zEstablecerMascaraNombreDisenyo runs before Load.
    ''' </summary>
    Private m_MascaraNombredisenyo As enumMascaraNombreDisenyo = enumMascaraNombreDisenyo.TIBDRV
    ''' <summary>
    ''' Raw DataTable expression text spliced into the CamposAsociados query in Load; an empty
    ''' string keeps every section.
    ''' </summary>
    Private m_FiltroAplicacion As String
    Private m_MetrologicoAccesible As Boolean = False
    ''' <summary>
    ''' Copy of the sections as they stood after Load normalised them; loading a design restores
    ''' from it so heights from the previous design do not carry over.
    ''' </summary>
    Private m_SeccionesIniciales As zDsConfiguracionDisenyo.SeccionDataTable
    Private m_ValidarQRVF As Boolean = False
    Private m_ValidarQRTBAI As Boolean = False
    Private m_QRFiscalForzado As Boolean
    Private m_ProbadorDisenyo As ClsPruebaDeDisenyos.PruebaDisenyo
    ''' <summary>
    ''' Text a paper box held when it got focus; the Leave handlers compare against it to detect a
    ''' change and to undo a rejected one.
    ''' </summary>
    Private m_ValorComparacion As String = ""

#End Region

#Region "Implementación de propiedades"

    ''' <summary>
    ''' Code/description choices behind ButtonOpcionesCocina: code 1 opens the kitchen options, code
    ''' 2 runs the design tester.
    ''' </summary>
    Private mDtOpciones As DsDisenyoCondiciones.CodDescDataTable

    ''' <summary>
    ''' Labels are translated after InitializeComponent because the controls must exist first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        mDtOpciones = New DsDisenyoCondiciones.CodDescDataTable()
        TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Stores the Load-time settings; none of them has an effect unless this runs before the form
    ''' loads.
    ''' </summary>
    Public Sub EstablecerMascaraYFiltro(NombreCDS As String,
                                        FiltroAplicacion As String,
                                        MetrologicoAccesible As Boolean,
                                        QRFiscalForzado As Boolean,
                                        ValidarQRVF As Boolean,
                                        ValidarQRTBAI As Boolean,
                                        p As ClsPruebaDeDisenyos.PruebaDisenyo)
        m_QRFiscalForzado = QRFiscalForzado
        m_ValidarQRTBAI = ValidarQRTBAI
        m_ValidarQRVF = ValidarQRVF
        m_nombreCDS = NombreCDS
        m_FiltroAplicacion = FiltroAplicacion
        m_MetrologicoAccesible = MetrologicoAccesible
        m_ProbadorDisenyo = p
    End Sub

    Public Property FormDisenyo() As FormDisenyo
        Get
            Return FrmDisenyo
        End Get
        Set(ByVal value As FormDisenyo)
            FrmDisenyo = value
        End Set
    End Property

    ''' <summary>
    ''' Position is -1 when the binding source is empty or its filter hides every row, and then
    ''' Nothing comes back; several callers use codSeccion on the result without checking.
    ''' </summary>
    Public ReadOnly Property SeccionActual() As zDsConfiguracionDisenyo.SeccionRow
        Get
            If SeccionBindingSource.Position > -1 Then
                Return DirectCast(DirectCast(SeccionBindingSource.Current, DataRowView).Row, zDsConfiguracionDisenyo.SeccionRow)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region "Eventos de Botones"

    ''' <summary>
    ''' Replaces the whole design with one read from a file: section heights, conditions, paper,
    ''' options, print levels and element panels are rebuilt in that order.
    ''' </summary>
    Private Sub ButtonCargar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonCargar.MouseDown
        Using RCargarDisenyosImpresion As New FormGuardarCargarDisenyoImpresion
            RCargarDisenyosImpresion.zAccionFormulario = FormGuardarCargarDisenyoImpresion.enumAccionFormulario.Cargar
            RCargarDisenyosImpresion.zMascaraNombreFichero = m_MascaraNombredisenyo
            If RCargarDisenyosImpresion.ShowDialog() <> DialogResult.OK Then Return
            ' Asks before discarding a design that already has elements; answering No leaves
            ' everything as it was.
            If FormDisenyo.PanelEdicion.Controls.Count > 0 Then
                If zInterCU.MessageBoxQuestion(Traduc(11417) & System.Environment.NewLine & Traduc(11418), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.No Then
                    Return
                End If
            End If
            Try
                Dim DisenyoCargado As zClsImpresion = zClsImpresion.CargarDisenyoDesdeXML(RCargarDisenyosImpresion.zFicheroSeleccionado)
                ' Binding is suspended while the table is emptied and refilled from the snapshot,
                ' so CurrentChanged does not fire for a half-built table.
                SeccionBindingSource.EndEdit()
                SeccionBindingSource.SuspendBinding()
                DataSetConfigDisenyo.Seccion.Clear()
                DataSetConfigDisenyo.Seccion.AcceptChanges()
                DataSetConfigDisenyo.Seccion.Merge(m_SeccionesIniciales)
                DataSetConfigDisenyo.Seccion.AcceptChanges()
                SeccionBindingSource.ResumeBinding()
                ' Tracks the tallest section, not the sum; heights 40, 120 and 30 mm give 120 mm,
                ' which is converted to pixels for the panel height.
                Dim AlturaTotalMM As Integer = 0
                For Each DrSeccion In DataSetConfigDisenyo.Seccion
                    Dim FilaSeccion = DisenyoCargado.SeccionesDisenyo.FindBycodSeccion(DrSeccion.codSeccion)
                    If FilaSeccion IsNot Nothing Then
                        DrSeccion.AlturaMM = FilaSeccion.AlturaMM
                        DrSeccion.ImprimirSeccionVacia = FilaSeccion.ImprimirSeccionVacia
                    End If
                    If DrSeccion.AlturaMM > AlturaTotalMM Then AlturaTotalMM = DrSeccion.AlturaMM
                Next
                AlturaTotalMM = ConvierteMMAPixels(AlturaTotalMM)
                ' Designs saved without conditions get an empty condition set, so the conditions
                ' form never keeps the previous design's data.
                If DisenyoCargado.DsCondiciones Is Nothing Then
                    FormDisenyo.FrmCondiciones.EstablecerDsCondiciones((New DsDisenyoCondiciones))
                Else
                    FormDisenyo.FrmCondiciones.EstablecerDsCondiciones(DisenyoCargado.DsCondiciones)
                End If
                ' Handlers are detached and the controls copied to an array before clearing,
                ' because disposing while walking Controls would change the collection during the
                ' loop.
                For Each vCntPnElm As PanelResize In FormDisenyo.PanelEdicion.Controls
                    RemoveHandler vCntPnElm.PanelSeleccionClick, AddressOf FormDisenyo.PanelEdicion.seleccionPanel
                Next
                Dim PanelesAnteriores As Control() = FormDisenyo.PanelEdicion.Controls.Cast(Of Control)().ToArray()
                FormDisenyo.PanelEdicion.Controls.Clear()             'Borramos los contoles que hubiera en ese momento en el panel de edición.
                For Each vPanelAnterior As Control In PanelesAnteriores
                    vPanelAnterior.Dispose()
                Next
                'Buscamos el papel del diseño y establecemos los datos necesarios:
                For Each papel In Papeles.ListaPapeles()
                    If papel.Nombre = DisenyoCargado.PapelDisenyo.Nombre Then
                        ListaPapelesBindingSource.Position = Papeles.ListaPapeles.IndexOf(papel)
                        Exit For
                    End If
                Next
                'Para el caso de papel=TIRA podemos haberla modificado
                If ListaPapelesBindingSource.Position = 0 Then
                    DirectCast(ListaPapelesBindingSource.Current, zModImpresionDeclaracions.PapelesDefinidos.Papel).TamanyoEnMM = DisenyoCargado.PapelDisenyo.TamanyoEnMM
                End If
                CheckBoxRespetarPie.Checked = DisenyoCargado.PapelDisenyo.RespetarAlturaPie

                'OpcionesCocina
                If DisenyoCargado.OpCLP Is Nothing Then
                    'Si entra aquí, estamos cargamdo algún diseño antiguo. Como han cariado las opciones, creamos las que havía entonces y así no inventamos el diseño.
                    m_OpcionesCLP = New OpcionesCLP
                Else
                    m_OpcionesCLP = DisenyoCargado.OpCLP
                End If

                ZClsImpresion_OpcionesCLPBindingSource.DataSource = m_OpcionesCLP

                ' Rebuilds exactly nine level rows numbered 1 to 9; a design without levels gets
                ' nine empty strings, so indexes 0 to 8 are always valid.
                If m_MascaraNombredisenyo = enumMascaraNombreDisenyo.COCDRV Then
                    DataSetConfigDisenyo.NivelesImpresion.Clear()
                    If DisenyoCargado.NivelesDisenyo Is Nothing Then
                        DisenyoCargado.NivelesDisenyo = {"", "", "", "", "", "", "", "", ""}
                    End If
                    For j As Integer = 0 To 8
                        DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(j + 1, DisenyoCargado.NivelesDisenyo(j))
                    Next
                End If
                'Forzamos al Data Binding a que actualice la Tira depende del valor cargado
                ListaPapelesBindingSource.EndEdit()
                ListaPapelesBindingSource.ResetCurrentItem()
                'Establecemos la Altura del Panel Edición
                FormDisenyo.PanelEdicion.Height = AlturaTotalMM
                'Las Siguientes líneas generan los objetos:
                For Each vSeccion In DisenyoCargado.ListaElementos().Values
                    For Each AElemento In vSeccion
                        Dim vPanel As New PanelResize(AElemento)
                        vPanel.EstablecerFrmCondiciones(Me.FormDisenyo.FrmCondiciones)
                        FormDisenyo.PanelEdicion.Controls.Add(vPanel)
                        ' Assigning the image file name to itself runs the property setter again
                        ' on the new panel.
                        If vPanel.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
                            vPanel.zNombreFicheroImagen = vPanel.zNombreFicheroImagen
                        ElseIf vPanel.zTipoDeControl = TipoElemento.CODIGO_BARRAS Then
                            vPanel.FormDePropiedadesCodBarras = FormDisenyo.m_FrmPropiedadesCodBarras
                            vPanel.Refresh()
                        ElseIf Not String.IsNullOrEmpty(vPanel.zKeyCampoAsociado) Then
                            If String.IsNullOrEmpty(vPanel.zNombreCampoAsociado) Then
                                FormDisenyo.ToolTipCampoAsociado.SetToolTip(vPanel, vPanel.zTexto)
                            Else
                                FormDisenyo.ToolTipCampoAsociado.SetToolTip(vPanel, vPanel.zNombreCampoAsociado)
                            End If
                        End If
                        AddHandler vPanel.PanelSeleccionClick, AddressOf FormDisenyo.PanelEdicion.seleccionPanel
                    Next
                Next
                'Buscamos la seccion que estaba seleccionada en el diseño que hemos cargado y la establecemos activa:
                FormDisenyo.PanelEdicion.CambioSeccion(SeccionActual.codSeccion, SeccionActual.AlturaMM)
                'Ponemos en el título el nombre del disenyo que ha cargado
                FormDisenyo.Text = FormDisenyo.Text.Split({":"c}, 2)(0) & ":    " & RCargarDisenyosImpresion.zFicheroSeleccionado.Substring(RCargarDisenyosImpresion.zFicheroSeleccionado.LastIndexOf("\"c) + 1)
            Catch ex As Exception

                ' Any exception while loading is discarded and only a generic message is shown.
                zInterCU.MessageBoxOk(Traduc(11419), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Builds a design from the current panels, runs the fiscal QR checks when asked, then saves
    ''' through the file dialog.
    ''' </summary>
    Private Sub ButtonGuardar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonGuardar.MouseDown
        If FormDisenyo.PanelEdicion.Controls.Count = 0 Then
            zInterCU.MessageBoxOk(Traduc(11420), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            ' Pending edits in the bound controls are committed so the section rows and options
            ' are current before the design is built.
            ZClsImpresion_OpcionesCLPBindingSource.EndEdit()
            SeccionBindingSource.EndEdit()
            DataSetConfigDisenyo.Seccion.AcceptChanges()
            Dim AnchuraPapel = DirectCast(ListaPapelesBindingSource.Current, zModImpresionDeclaracions.PapelesDefinidos.Papel)
            'Tira de etiquetas
            If AnchuraPapel.AlturaPapel > 0 Then
                Dim pie = DataSetConfigDisenyo.Seccion.FindBycodSeccion(1)
                Dim corredor = DataSetConfigDisenyo.Seccion.FindBycodSeccion(21)
                If corredor IsNot Nothing AndAlso pie IsNot Nothing AndAlso CInt(pie.AlturaMM) + CInt(corredor.AlturaMM) > AnchuraPapel.AlturaPapel Then
                    zInterCU.MessageBoxOk(Traduc(11422), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                    Return
                End If
            End If
            Using RCargarDisenyosImpresion As New FormGuardarCargarDisenyoImpresion
                RCargarDisenyosImpresion.zAccionFormulario = FormGuardarCargarDisenyoImpresion.enumAccionFormulario.Guardar
                RCargarDisenyosImpresion.zMascaraNombreFichero = m_MascaraNombredisenyo
                Try

                    Dim clsImp = zClsImpresion.DisenyoDesdePanelContenedor(FormDisenyo.PanelEdicion, DataSetConfigDisenyo.Seccion, AnchuraPapel, FormDisenyo.FrmCondiciones.DsDisenyoCondiciones)

                    clsImp.OpCLP = m_OpcionesCLP
                    clsImp.PapelDisenyo.RespetarAlturaPie = CheckBoxRespetarPie.Checked
                    Dim strMsg As String = ""
                    Dim strTipoCF As String = ""
                    ' The TicketBAI check wins when both flags are set; an empty message from
                    ' PuedeImprimirControlFiscalConError means the design complies.
                    If m_ValidarQRTBAI Then
                        strMsg = clsImp.PuedeImprimirControlFiscalConError(True, True).Item1
                        strTipoCF = "TicketBAI"
                    ElseIf m_ValidarQRVF Then
                        ' Looks in element group 1 for a barcode bound to "#VeriFactu"; on roll
                        ' paper (height 0) such a QR stops the save before the dialog opens.
                        Dim TieneVF As Boolean = If(clsImp.ListaElementos().ContainsKey(1),
                            clsImp.ListaElementos()(1).Any(Function(x) x.zTipoDeControl = TipoElemento.CODIGO_BARRAS AndAlso x.zKeyCampoAsociado = "#VeriFactu"), False)
                        If clsImp.PapelDisenyo.AlturaPapel = 0 Then
                            If TieneVF Then
                                zInterCU.MessageBoxOk(Traduc(11423) & ": QR VERI*FACTU no admitido en impresión de rollo", MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                                Return
                            End If

                        End If
                        strMsg = clsImp.PuedeImprimirControlFiscalConError(False, True).Item1
                        strTipoCF = "VERI*FACTU"
                    End If
                    ' When the fiscal QR is forced, any validation message blocks the save;
                    ' otherwise the save goes ahead and the dialog only reports the result.
                    If m_QRFiscalForzado And strMsg.Length > 0 Then
                        zInterCU.MessageBoxOk(Traduc(11423) & ": " & strMsg, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                        Return
                    End If
                    If m_ValidarQRTBAI Or m_ValidarQRVF Then
                        RCargarDisenyosImpresion.MostrarCumplimientoCF = True
                        RCargarDisenyosImpresion.CumplimientoCF = strMsg.Length = 0

                        If RCargarDisenyosImpresion.CumplimientoCF Then
                            RCargarDisenyosImpresion.MsgCumplimientoCF = String.Format("El diseño permite imprimir {0}", strTipoCF)
                        Else
                            RCargarDisenyosImpresion.MsgCumplimientoCF = String.Format("Diseño solo para comprobantes. No permite imprimir {0}", strTipoCF)
                            RCargarDisenyosImpresion.MsgCumplimientoDetalleCF = strMsg
                        End If
                    End If
                    ' Cancelling the file dialog leaves nothing written.
                    If RCargarDisenyosImpresion.ShowDialog() <> DialogResult.OK Then Return
                    ' Copies the nine level descriptions in row order, turning DBNull into ""; it
                    ' reads rows 0 to 8, so the table must already hold nine rows.
                    If m_MascaraNombredisenyo = enumMascaraNombreDisenyo.COCDRV Then
                        DataSetConfigDisenyo.NivelesImpresion.AcceptChanges() 'Hacemos que lo cargado pase a tener el estado original.
                        Dim ArrDesc(8) As String
                        For i As Integer = 0 To 8
                            If IsDBNull(DataSetConfigDisenyo.NivelesImpresion.Rows(i).Item("Descripcion")) Then
                                ArrDesc(i) = ""
                            Else
                                ArrDesc(i) = CStr(DataSetConfigDisenyo.NivelesImpresion.Rows(i).Item("Descripcion"))
                            End If

                        Next
                        clsImp.NivelesDisenyo = ArrDesc
                    End If

                    zClsImpresion.GuardarDisenyo(RCargarDisenyosImpresion.zFicheroSeleccionado, clsImp)
                    FormDisenyo.Text = FormDisenyo.Text.Split({":"c}, 2)(0) & ":    " & RCargarDisenyosImpresion.zFicheroSeleccionado.Substring(RCargarDisenyosImpresion.zFicheroSeleccionado.LastIndexOf("\"c) + 1)
                Catch ex As Exception
                    ' Any exception during building or saving ends in one generic error message.
                    zInterCU.MessageBoxOk(Traduc(11423), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                End Try
            End Using
        End If
    End Sub

    Private Sub ButtonSalir_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonSalir.MouseDown
        ' With an empty surface the owner window closes at once; otherwise every answer except No
        ' closes it.
        If FormDisenyo.PanelEdicion.Controls.Count <= 0 OrElse zInterCU.MessageBoxQuestion(Traduc(11503), MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.No Then Me.Owner.Close()
    End Sub

    ''' <summary>
    ''' Picks an option code: with several choices the user selects one and cancelling exits; with
    ''' one it is used directly; with none the code stays 1, but Load hides the button in that case.
    ''' </summary>
    Private Sub ButtonOpcionesCocina_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonOpcionesCocina.MouseDown


        Dim Codigo As Integer = 1
        If mDtOpciones.Count > 1 Then
            Dim Seleccion As Object = New Object
            Dim Cancelar As Boolean = False
            Using f As New FormTpvLecturasRestyling
                f.Seleccionar(mDtOpciones, "Opciones de Diseño", Seleccion, Cancelar)
                If Cancelar Then Exit Sub
                Codigo = CInt(Seleccion)
            End Using
        ElseIf mDtOpciones.Count = 1 Then
            Codigo = DirectCast(mDtOpciones.Rows(0), DsDisenyoCondiciones.CodDescRow).Codigo
        End If

        ' Builds the same design as a save, without fiscal checks or a file, and passes it to the
        ' tester; an empty result means success and any other text is shown as the error.
        If Codigo = 2 And Not m_ProbadorDisenyo Is Nothing Then
            Try

                If FormDisenyo.PanelEdicion.Controls.Count = 0 Then
                    zInterCU.MessageBoxOk(Traduc(22525), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                Else

                    SeccionBindingSource.EndEdit()
                    DataSetConfigDisenyo.Seccion.AcceptChanges()
                    Dim AnchuraPapel = DirectCast(ListaPapelesBindingSource.Current, zModImpresionDeclaracions.PapelesDefinidos.Papel)
                    Dim clsImp = zClsImpresion.DisenyoDesdePanelContenedor(FormDisenyo.PanelEdicion, DataSetConfigDisenyo.Seccion, AnchuraPapel, FormDisenyo.FrmCondiciones.DsDisenyoCondiciones)

                    clsImp.OpCLP = m_OpcionesCLP
                    clsImp.PapelDisenyo.RespetarAlturaPie = CheckBoxRespetarPie.Checked

                    If m_MascaraNombredisenyo = enumMascaraNombreDisenyo.COCDRV Then
                        DataSetConfigDisenyo.NivelesImpresion.AcceptChanges() 'Hacemos que lo cargado pase a tener el estado original.
                        Dim ArrDesc(8) As String
                        For i As Integer = 0 To 8
                            If IsDBNull(DataSetConfigDisenyo.NivelesImpresion.Rows(i).Item("Descripcion")) Then
                                ArrDesc(i) = ""
                            Else
                                ArrDesc(i) = CStr(DataSetConfigDisenyo.NivelesImpresion.Rows(i).Item("Descripcion"))
                            End If

                        Next
                        clsImp.NivelesDisenyo = ArrDesc
                    End If

                    Dim Resultado As String = m_ProbadorDisenyo.ProbarDisenyo(clsImp)
                    If Resultado <> "" Then
                        zInterCU.MessageBoxOk(Resultado, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)

                    Else
                        zInterCU.MessageBoxOk(Traduc(22519), zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                End If

            Catch ex As Exception
                zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        ElseIf Codigo = 1 Then
            ' The options dialog edits m_OpcionesCLP and the dataset directly, so nothing has to
            ' be copied back after it closes.
            Using FrmOpcionesCocinaCLP As New FormOpcionesCocinaCLP
                FrmOpcionesCocinaCLP.zOpciones = m_OpcionesCLP
                FrmOpcionesCocinaCLP.DSNiveles = DataSetConfigDisenyo
                ZClsImpresion_OpcionesCLPBindingSource.EndEdit()
                FrmOpcionesCocinaCLP.ShowDialog()
            End Using
        End If
    End Sub


    Private Sub ButtonAyuda_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonAyuda.MouseDown
        zClsAyuda.Mostrar(904)
    End Sub

#Region "Insertar Control"
    ''' <summary>
    ''' Element insertion is handed to the design form at its current section; FormDisenyo and
    ''' FrmDisenyo reach the same field.
    ''' </summary>
    Private Sub ButtonTexto_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonTexto.MouseDown
        FormDisenyo.InsertarTexto()
    End Sub

    Private Sub ButtonRectangulo_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonRectangulo.MouseDown
        FrmDisenyo.InsertarRectangulo()
    End Sub

    Private Sub ButtonLineaHorizontal_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonLineaHorizontal.MouseDown
        FormDisenyo.InsertarLinea(PanelResize.enumOrientacion.HORIZONTAL)
    End Sub

    Private Sub ButtonLineaVertical_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonLineaVertical.MouseDown
        FormDisenyo.InsertarLinea(PanelResize.enumOrientacion.VERTICAL)
    End Sub

    Private Sub ButtonCampoAsociado_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonCampoAsociado.MouseDown

        InsertarCampoAsociado()
    End Sub

    Private Sub ButtonImagen_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonImagen.MouseDown
        FormDisenyo.InsertarImagen()
    End Sub
    Private Sub ButtonCodigoDeBarras_Click(sender As Object, e As System.EventArgs) Handles ButtonCodigoDeBarras.Click
        FrmDisenyo.InsertarCodigoDeBarras()
    End Sub
#End Region

#End Region

#Region "Eventos del formulario"

    Private Sub FormControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub


    ''' <summary>
    ''' Return, Down and Right move forward through the tab order, Up and Left move back, wrapping
    ''' at the ends and entering nested containers.
    ''' </summary>
    Private Sub FormControl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
            Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Everything here runs only when the catalogue file exists; otherwise the paper list, the
    ''' options and frmCampoAsociado stay unset.
    ''' </summary>
    Private Sub FormControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargamos las secciones:
        If File.Exists(m_nombreCDS) Then
            ' The file is read through a CryptoStream with the decryptor from Crypto, so ReadXml
            ' sees the plain XML.
            Using FileStream As New FileStream(m_nombreCDS, FileMode.OpenOrCreate, FileAccess.Read)
                Using DesencriptadorStream As New CryptoStream(FileStream, Crypto.DameDesencriptador, CryptoStreamMode.Read)
                    Using cs As New StreamReader(DesencriptadorStream)
                        DataSetConfigDisenyo.ReadXml(cs)
                        cs.Close()
                        cs.Dispose()
                        DesencriptadorStream.Close()
                        DesencriptadorStream.Dispose()
                        FileStream.Close()
                        FileStream.Dispose()
                    End Using
                End Using
            End Using

            ' Deletes a section unless CamposAsociados has a row for it that passes the filter and
            ' is not barcode-only; for section 3 the query begins "Seccion = 3 AND " followed by
            ' the filter text. AcceptChanges then removes the deleted rows.
            If m_FiltroAplicacion <> "" Then
                Dim ListaSeccion = DataSetConfigDisenyo.Seccion.Select()
                For i As Integer = 0 To ListaSeccion.Length - 1
                    Dim s As zDsConfiguracionDisenyo.SeccionRow = ListaSeccion(i)
                    If DataSetConfigDisenyo.CamposAsociados.Select("Seccion = " & s.codSeccion.ToString & " AND " & m_FiltroAplicacion & " AND SoloCodigoBarras = 'FALSE'").Length < 1 Then s.Delete()
                Next
                DataSetConfigDisenyo.Seccion.AcceptChanges()
            End If
            EsMetrologicoTellaNoEditorCheck.Visible = m_MetrologicoAccesible
            Papeles = New PapelesDefinidos(m_MascaraNombredisenyo)
            ' Null link columns become 0, because typed row getters throw on DBNull; sections with
            ' a translation code get a translated name.
            For Each vSEccion In DataSetConfigDisenyo.Seccion()
                If vSEccion.IsSeccionCabeceraNull Then vSEccion.SeccionCabecera = 0
                If vSEccion.IsSeccionPieNull Then vSEccion.SeccionPie = 0
                If vSEccion.IsSeccionParentNull Then vSEccion.SeccionParent = 0
                If vSEccion.IsSeccionCamposAsociadosNull Then vSEccion.SeccionCamposAsociados = 0
                If vSEccion.CodTraduc > 0 Then vSEccion.NombreSeccion = Traduc(vSEccion.CodTraduc)
            Next
            ' The snapshot is taken after normalising, so restoring it on a later load gives the
            ' same clean rows.
            m_SeccionesIniciales = DataSetConfigDisenyo.Seccion.Copy
            ListaPapelesBindingSource.DataSource = Papeles.ListaPapeles
            ' COCDRV gets nine empty level rows, TSDDRV shows the delivery copy controls, FRVDRV
            ' and HOTEL_FACTURA hide copies, and CONDRV limits the section list to Tipo 5.
            If m_MascaraNombredisenyo = enumMascaraNombreDisenyo.COCDRV Then
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(1, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(2, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(3, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(4, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(5, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(6, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(7, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(8, "")
                DataSetConfigDisenyo.NivelesImpresion.AddNivelesImpresionRow(9, "")
            ElseIf m_MascaraNombredisenyo = enumMascaraNombreDisenyo.TSDDRV Then
                CopiasMatrizEntregaLabel.Visible = True
                CopiasMatrizEntregaUltraMasked.Visible = True
            ElseIf m_MascaraNombredisenyo = enumMascaraNombreDisenyo.FRVDRV Or m_MascaraNombredisenyo = enumMascaraNombreDisenyo.HOTEL_FACTURA Then
                GroupBoxCopias.Visible = False
            ElseIf m_MascaraNombredisenyo = enumMascaraNombreDisenyo.CONDRV Then
                SeccionBindingSource.Filter = "Tipo = '5'"
            End If
            ComboBoxSeccion.Refresh()
            ' Selects the first paper; when this changes the index, the paper handler validates it
            ' and sizes the editing panel.
            ComboBoxPapel.SelectedIndex = 0

            ZClsImpresion_OpcionesCLPBindingSource.DataSource = m_OpcionesCLP

            ' Code 1 is offered only for COCDRV and code 2 only when a tester was supplied; with
            ' the tester alone the button takes its caption.
            If m_MascaraNombredisenyo = enumMascaraNombreDisenyo.COCDRV Then
                mDtOpciones.AddCodDescRow(1, Traduc(19989))
            End If
            If Not m_ProbadorDisenyo Is Nothing Then
                If mDtOpciones.Rows.Count = 0 Then
                    ButtonOpcionesCocina.Text = Traduc(19990)
                End If
                mDtOpciones.AddCodDescRow(2, Traduc(19991))
            End If
            ButtonOpcionesCocina.Visible = mDtOpciones.Count > 0
            ' The field picker inherits the catalogue, filter and mask; manual start position lets
            ' InsertarCampoAsociado place it, and owning it ties it to this form.
            frmCampoAsociado = New FormCampoAsociado()
            frmCampoAsociado.NombreCDS = m_nombreCDS
            frmCampoAsociado.FiltroAplicacion = m_FiltroAplicacion
            frmCampoAsociado.MascaraNombreDisenyo = m_MascaraNombredisenyo
            frmCampoAsociado.StartPosition = FormStartPosition.Manual
            frmCampoAsociado.Owner = Me
        End If
    End Sub

    ''' <summary>
    ''' Marks Alt+F4 as handled in this key event.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Combobox Papel"
    ''' <summary>
    ''' Index 0 unlocks the size boxes. The selected value is a Size in mm; a height of 0 means roll
    ''' paper and skips the section-height check. A rejected choice restores the previous index,
    ''' which re-enters this handler and passes.
    ''' </summary>
    Private Sub ComboBoxPapel_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBoxPapel.SelectedIndexChanged
        Dim sizeTmp As Size
        Dim AnchuraPapelPapelMM As Integer
        If ComboBoxPapel.SelectedIndex <> -1 Then

            AlturaPapelMaskedTextBox.Enabled = ComboBoxPapel.SelectedIndex = 0
            AnchuraPapelMaskedTextBox.Enabled = ComboBoxPapel.SelectedIndex = 0
            'Comprobamos si tenemos seccines con altura mayro que la del pepal
            sizeTmp = ComboBoxPapel.SelectedValue
            If sizeTmp.Height > 0 Then

                ' Any section taller than the paper's height rejects the paper.
                Dim listaFilas = DataSetConfigDisenyo.Seccion.Select("AlturaMM > '" & sizeTmp.Height & "'")
                If listaFilas.Length > 0 Then
                    ComboBoxPapel.SelectedIndex = indicePapelAnterior
                    zInterCU.MessageBoxOk(Traduc(11425), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                    Return
                End If
            End If

            AnchuraPapelPapelMM = ConvierteMMAPixels(sizeTmp.Width)
            'comprobamos si por cambiar de papel perdemos controles
            For Each ElPanel As PanelResize In FormDisenyo.PanelEdicion.Controls
                Dim dr As zDsConfiguracionDisenyo.SeccionRow = DataSetConfigDisenyo.Seccion.FindBycodSeccion(ElPanel.zCodSeccion)
                If dr Is Nothing OrElse (EsMetrologicoTellaNoEditorCheck.Checked And dr.Tipo > 4) Then Continue For
                If ElPanel.zBordes.X + ElPanel.Width > AnchuraPapelPapelMM Then
                    zInterCU.MessageBoxOk(Traduc(11426), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                    ComboBoxPapel.SelectedIndex = indicePapelAnterior
                    Return
                End If
            Next
            ' Only an accepted paper updates the remembered index and the panel width.
            indicePapelAnterior = ComboBoxPapel.SelectedIndex
            FormDisenyo.PanelEdicion.Width = AnchuraPapelPapelMM
        End If
    End Sub


#End Region

#Region "Combobox Secciones"
    ''' <summary>
    ''' Keeps the editing surface, the field picker and the barcode properties form on the selected
    ''' section.
    ''' </summary>
    Private Sub SeccionBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles SeccionBindingSource.CurrentChanged
        If SeccionActual IsNot Nothing Then
            FormDisenyo.PanelEdicion.CambioSeccion(SeccionActual.codSeccion, SeccionActual.AlturaMM)
            If frmCampoAsociado IsNot Nothing Then frmCampoAsociado.CodSeccion = SeccionActual.codSeccion
            If FrmDisenyo.m_FrmPropiedadesCodBarras IsNot Nothing Then FrmDisenyo.m_FrmPropiedadesCodBarras.CodSeccion = SeccionActual.codSeccion
        End If
    End Sub
#End Region

#Region "Evento Controles Insertados"

    Private WithEvents frmCampoAsociado As FormCampoAsociado

    ''' <summary>
    ''' A field chosen in the picker is stamped with the current section before the design form
    ''' places it.
    ''' </summary>
    Private Sub frmCampoAsociado_InsertarCampo(ByVal p As zIImpresionElementos) Handles frmCampoAsociado.InsertarCampo
        p.zCodSeccion = SeccionActual.codSeccion
        FrmDisenyo.InsertarCampoAsociado(p)
    End Sub

    Public Sub InsertarCampoAsociado()
        ' Places the picker in screen coordinates near the design form's right edge, lowered by
        ' this form's height; a visible picker is only moved, not reset.
        frmCampoAsociado.Location = FrmDisenyo.PointToScreen(New Point(FrmDisenyo.Width - frmCampoAsociado.Width - 2, Height + 2))
        If Not frmCampoAsociado.Visible Then
            frmCampoAsociado.CodSeccion = SeccionActual.codSeccion
            frmCampoAsociado.Show()
        End If
    End Sub

#End Region

#Region "Eventos Controles Verificables"

#Region "Establecer la máscara del nombre de disenyo"

    ''' <summary>
    ''' Must run before Load, which reads the mask to pick papers and controls.
    ''' </summary>
    Public Sub zEstablecerMascaraNombreDisenyo(ByVal Mascara As enumMascaraNombreDisenyo)
        m_MascaraNombredisenyo = Mascara
    End Sub
#End Region

#Region "Guardar el valor del Control"
    Private Sub ControlesVerificables_Enter(sender As Object, e As System.EventArgs) Handles _
        AlturaPapelMaskedTextBox.Enter,
        AnchuraPapelMaskedTextBox.Enter
        m_ValorComparacion = CType(sender, Control).Text
    End Sub
#End Region

#Region "Verificar el cambio de Altura o anchura del pepel"
    ''' <summary>
    ''' An emptied box restores the previous text. A positive height is refused if any section is
    ''' taller; 0 is accepted and means roll paper.
    ''' </summary>
    Private Sub AlturaPapelMaskedTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles AlturaPapelMaskedTextBox.Leave
        '(LONGITUD DE LA TIRA<= 390mm)
        If AlturaPapelMaskedTextBox.Text <> m_ValorComparacion Then
            If String.IsNullOrEmpty(AlturaPapelMaskedTextBox.Text) Then
                zInterCU.MessageBoxOk(Traduc(11427), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                AlturaPapelMaskedTextBox.Text = m_ValorComparacion
            Else
                'comprobamos si por cambiar la altura de la tira perdemos controles
                Dim AlturaPapelMM As Integer = Integer.Parse(AlturaPapelMaskedTextBox.Text)
                DataSetConfigDisenyo.Seccion.AcceptChanges()
                If AlturaPapelMM > 0 Then
                    Dim listaFilas As DataRow() = DataSetConfigDisenyo.Seccion.Select("AlturaMM > " & AlturaPapelMM)
                    If listaFilas.Length > 0 Then
                        zInterCU.MessageBoxOk(Traduc(11428), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                        AlturaPapelMaskedTextBox.Text = m_ValorComparacion
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Widths up to 210 mm are accepted only if every checked panel still fits; 80 mm is converted
    ''' to pixels and compared with each X plus width. Wider values are refused.
    ''' </summary>
    Private Sub AnchuraPapelMaskedTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles AnchuraPapelMaskedTextBox.Leave
        If AnchuraPapelMaskedTextBox.Text <> m_ValorComparacion Then
            If String.IsNullOrEmpty(AnchuraPapelMaskedTextBox.Text) Then
                zInterCU.MessageBoxOk(Traduc(11430), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                AnchuraPapelMaskedTextBox.Text = m_ValorComparacion
            Else
                Dim AnchuraPapelPapelMM As Integer = Integer.Parse(AnchuraPapelMaskedTextBox.Text)
                If AnchuraPapelPapelMM <= 210 Then
                    Dim AnchuraPapelPapel As Integer = ConvierteMMAPixels(AnchuraPapelPapelMM)
                    'comprobamos si por cambiar la anchura del papel perdemos controles
                    For Each ElPanel As PanelResize In FormDisenyo.PanelEdicion.Controls
                        ' Sections are looked up only while the metrological box is checked; then
                        ' panels of unknown sections or Tipo above 4 are ignored.
                        If EsMetrologicoTellaNoEditorCheck.Checked Then
                            Dim dr As zDsConfiguracionDisenyo.SeccionRow = DataSetConfigDisenyo.Seccion.FindBycodSeccion(ElPanel.zCodSeccion)
                            If dr Is Nothing OrElse dr.Tipo > 4 Then Continue For
                        End If
                        If ElPanel.zBordes.X + ElPanel.Width > AnchuraPapelPapel Then
                            zInterCU.MessageBoxOk(Traduc(11426), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                            AnchuraPapelMaskedTextBox.Text = m_ValorComparacion
                            Exit Sub
                        End If
                    Next
                    FormDisenyo.PanelEdicion.Width = AnchuraPapelPapel
                Else
                    zInterCU.MessageBoxOk(Traduc(11431), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                    AnchuraPapelMaskedTextBox.Text = m_ValorComparacion
                End If
            End If
        End If
    End Sub

#End Region

#Region "Verificar el cambio de altura de la sección seleccionada"
    ''' <summary>
    ''' Checks a new section height against the fixed paper height and against the panels of that
    ''' section; rejected values fall back to the section row's stored height, not the typed text.
    ''' </summary>
    Private Sub AlturaMMMaskedTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlturaMMMaskedTextBox.Leave
        If m_ValorComparacion <> AlturaMMMaskedTextBox.Text Then
            If String.IsNullOrEmpty(AlturaMMMaskedTextBox.Text) Then
                zInterCU.MessageBoxOk(Traduc(11435), MessageBoxIcon.Warning, zMsgBox.EstiloBasico.Medio, 0, False)
                AlturaMMMaskedTextBox.Text = SeccionActual.AlturaMM.ToString
            Else
                Dim AlturaSeccionMM As Integer = Integer.Parse(AlturaMMMaskedTextBox.Text)
                Dim AlturaPapelMM As Integer = Integer.Parse(AlturaPapelMaskedTextBox.Text)
                If AlturaPapelMM > 0 AndAlso AlturaPapelMM < AlturaSeccionMM Then
                    zInterCU.MessageBoxOk(Traduc(11433), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                    AlturaMMMaskedTextBox.Text = SeccionActual.AlturaMM.ToString
                Else
                    'Comprobamos que con el valor cambiado no perdemos controles
                    Dim AlturaSeccionPapel As Integer = AlturaSeccionMM * 827 \ 210
                    For Each ElPanel As PanelResize In FormDisenyo.PanelEdicion.Controls
                        If ElPanel.zCodSeccion = SeccionActual.codSeccion Then
                            ' A panel whose bottom edge (Y plus height) lies past the new height
                            ' would fall outside, so the change is undone.
                            If ElPanel.zBordes.Y + ElPanel.zBordes.Height > AlturaSeccionPapel Then
                                zInterCU.MessageBoxOk(Traduc(11434), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                                AlturaMMMaskedTextBox.Text = SeccionActual.AlturaMM.ToString
                                Exit Sub
                            End If
                        End If
                    Next
                    'Establecemos la altura:
                    FormDisenyo.PanelEdicion.Height = AlturaSeccionPapel
                End If
            End If


        End If
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Only active when metrological editing is allowed. When checked, the list shows Tipo below 5,
    ''' children of section 21 and Tipo 60, moving to the first row first if the current one would
    ''' be hidden; unchecking clears the filter, including the one Load sets for CONDRV.
    ''' </summary>
    Private Sub EsMetrologicoTellaNoEditorCheck_CheckedChanged(sender As Object, e As System.EventArgs) Handles EsMetrologicoTellaNoEditorCheck.CheckedChanged
        If Not m_MetrologicoAccesible Then Exit Sub
        If EsMetrologicoTellaNoEditorCheck.Checked Then
            If SeccionActual.Tipo > 4 And Not SeccionActual.SeccionParent = 21 Then
                SeccionBindingSource.Position = 0
            End If
            SeccionBindingSource.Filter = "Tipo < 5 OR SeccionParent = 21 OR Tipo = 60"
        Else
            SeccionBindingSource.Filter = ""
        End If
    End Sub

    ''' <summary>
    ''' Called from the constructor, so an override runs before the derived form's own constructor
    ''' body.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        AlturaMMDefectoLabel.Text = Traduc(11357)
        ButtonAyuda.Text = Traduc(583)
        SubstituirCerosXBlancosTellaNoEditorCheck.Text = Traduc(11358)
        ButtonCargar.Text = Traduc(623)
        CopiasLabel.Text = Traduc(11359)
        ButtonGuardar.Text = Traduc(2484)
        Me.Text = Traduc(11360)
        ImprimirSeccionVaciaTellaNoEditorCheck.Text = Traduc(11361)
        EsMetrologicoTellaNoEditorCheck.Text = Traduc(11362)
        ButtonOpcionesCocina.Text = zClsString.PrimeraEnMayusculas(Traduc(677))
        GroupBoxPagina.Text = Traduc(10796)
        GroupBox3.Text = Traduc(11363)
        CheckBoxRespetarPie.Text = Traduc(11364)
        ButtonSalir.Text = Traduc(608)
        GroupBox4.Text = Traduc(11365)
        CopiasMatrizEntregaLabel.Text = Traduc(13757)
    End Sub

    Private Sub ButtonAyuda_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAyuda.Click
    End Sub
End Class
