' Base Windows Forms window for record-maintenance screens. It keeps a mode (Inicial, Seleccion or
' Edicion) and drives a zMantenimiento object from toolbar buttons and function keys. On the first
' load it raises cfg_ events so the derived form can supply the maintenance object, dataset,
' binding sources and ordered controls for the zClsFoco helper; any missing piece is added to
' ErrorStr, and OnShown then reports it and closes the form. Most user actions take the
' ObjetoBloqueoProcesos lock, check their toolbar button, block header-change events on zMto, run
' an *Interno routine and then force one header-change notification unless the form is closing.
' The *Interno routines finish in ControlaModoInterno, which reconciles the mode with the loaded
' data, switches zFoco's edit mode, raises the mode events and sets the toolbar.
Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports zTraduccion = Traducs.Traducs

Public Class zFormBase
    Inherits FormBaseVisual
    Implements IParamEdicion

    ''' <summary>
    ''' Shared fields, so changing them affects every instance of this form and of its derived forms
    ''' at once.
    ''' </summary>
    Public Shared cfgAvisarTamanyo As Boolean = True
    Public Shared cfgLimiteTamanyoX As Integer = 1000
    Public Shared cfgLimiteTamanyoY As Integer = 750
    ''' <summary>
    ''' When True, OnShown marks the form as exiting and closes it at once, so none of the Shown
    ''' logic (direct consult, direct edit, mode activation) runs.
    ''' </summary>
    Public AutoCierre As Boolean = False

    ''' <summary>
    ''' Reset to False at the start of every save or cancel attempt. It is set True as soon as the
    ''' user answers Yes, before cfg_AntesDeGrabarRegistro, so it stays True even if a handler
    ''' cancels or the write fails. Grabar reads it to decide whether to force a header-change
    ''' notification.
    ''' </summary>
    Public Property HeGrabado As Boolean = False Implements IParamEdicion.HeGrabado
    ''' <summary>
    ''' Set True once the user confirms the cancel dialog, before zMto.AntesDeCancelar or
    ''' cfg_AntesDeCancelarRegistro get a chance to veto. Cancelar forces the header notification
    ''' only when this is True.
    ''' </summary>
    Public Property HeCancelado As Boolean = False Implements IParamEdicion.HeCancelado
    ''' <summary>
    ''' Only consulted in Edicion mode; in the other modes the Listados button is enabled regardless
    ''' of this flag.
    ''' </summary>
    Public ForzarBotonListadosSiempreActivo As Boolean

    ''' <summary>
    ''' cfg_OrdenControles
    ''' </summary>
    ''' <param name="f"></param>
    Public Event cfg_OrdenControles(ByVal f As zClsFoco)


    ''' <summary>
    ''' cfg_ActivarTabla
    ''' </summary>
    ''' <param name="c"></param>
    Public Event cfg_ActivarTabla(ByVal c As zClsMtoCfgForm)

    ''' <summary>
    ''' Raised last in the first-load sequence, after controls are ordered and activated and before
    ''' the configuration checks run, so handlers can still adjust controls zFoco already knows
    ''' about.
    ''' </summary>
    Public Event cfg_ConfigurarControles()

    ''' <summary>
    ''' Receives zFoco.Adc right after cfg_OrdenControles, so the handlers see the controls
    ''' registered there.
    ''' </summary>
    Public Event cfg_ActivacionControles(ByVal c As zClsMtoControles)

    ''' <summary>
    ''' Raised while the master binding is suspended and before zFoco is linked to zMto or given its
    ''' controls.
    ''' </summary>
    Public Event cfg_ConfigurarVisibilidad()


#Region "Eventos de Modos"
    ''' <summary>
    ''' The three mode events are raised by ControlaModoInterno every time it applies a mode, even
    ''' when the mode has not changed.
    ''' </summary>
    Public Event cfg_EntrarModo1_Inicial()

    Public Event cfg_EntrarModo2_Seleccion()

    ''' <summary>
    ''' Raised only when zMto.AntesDeEditar does not inhibit editing; otherwise the form drops to
    ''' Seleccion and raises cfg_EntrarModo2_Seleccion instead.
    ''' </summary>
    Public Event cfg_EntrarModo3_Edicion()
#End Region

    ''' <summary>
    ''' Forwarded unchanged from zFoco.BotonDeAccionPulsado. Valor and Cancel are ByRef, so a
    ''' handler's changes flow back to zFoco.
    ''' </summary>
    Public Event cfg_BotonDeAccionPulsado(Identificador As String, ByRef Valor As Object, Dr As DataRow, ByRef Cancel As Boolean)

    ''' <summary>
    ''' Raised after the user confirms the delete and while the record is locked by Eliminar;
    ''' setting Cancel leaves the record untouched and it is still unlocked afterwards.
    ''' </summary>
    Public Event cfg_AntesDeBorrarRegistro(ByRef Cancel As Boolean)

    ''' <summary>
    ''' Raised after the user confirms the save; setting Cancel skips every write path, but
    ''' HeGrabado has already been set True.
    ''' </summary>
    Public Event cfg_AntesDeGrabarRegistro(ByRef Cancel As Boolean)

    ''' <summary>
    ''' Raised only if zMto.AntesDeCancelar did not set Cancel first.
    ''' </summary>
    Public Event cfg_AntesDeCancelarRegistro(ByRef Cancel As Boolean)

    ''' <summary>
    ''' Raised only on the disk-save path after zMto.Grabar succeeds, before the optional Limpiar.
    ''' Saves of an in-memory DataRow or object do not raise it.
    ''' </summary>
    Public Event cfg_DespuesDeGrabarRegistro()

    ''' <summary>
    ''' Raised after a successful zMto.Borrar and before zMto.Limpiar, so handlers still see the
    ''' deleted record's data.
    ''' </summary>
    Public Event cfg_DespuesDeBorrarRegistro()

    ''' <summary>
    ''' The selector arrives already filled by zMto.CargarListados (when zMto exists). Handlers may
    ''' add entries; if it still holds none, nothing is shown.
    ''' </summary>
    Public Event cfg_Listados(ByVal sl As zClsSelectorListados)

    ''' <summary>
    ''' Re-raised from zFoco only when the layout is not suspended, the header table exists and zMto
    ''' has data. Validation errors are refreshed before it fires.
    ''' </summary>
    Public Event CambioCabecera(muTabla As String, muCampo As String, muValor As String)

    ''' <summary>
    ''' Delegates the display to zForm.Mostrar with this form and the optional parent.
    ''' </summary>
    Public Sub LanzarFormulario(Optional ByVal FormPadre As Form = Nothing) Implements IParamEdicion.LanzarFormulario
        zForm.Mostrar(Me, True, FormPadre)
    End Sub

#Region "Atributos"
    ''' <summary>
    ''' Created in the first load and used by nearly every method for key values, focus, validation
    ''' and edit mode. Most members assume it exists, so they must not run before OnLoad. Released
    ''' in zLiberarRecursos.
    ''' </summary>
    Dim WithEvents zFoco As zClsFoco

    ''' <summary>
    ''' Taken from Cfg.Ref_Mto during load. Outside ControlaModoInterno and Listados it is used
    ''' without a Nothing check, so a form whose configuration failed must not reach those paths;
    ''' Shown closes it first.
    ''' </summary>
    Private zMto As zMantenimiento
    ''' <summary>
    ''' Slot 0 is reserved for the binding source whose DataMember is the header table; the other
    ''' sources go into slots 1 upward. It starts with indices 0..9 and is enlarged during load if
    ''' more sources are passed.
    ''' </summary>
    Dim bsLin(9) As BindingSource
    Dim Cfg As zClsMtoCfgForm           'Si es nothing es que no han pasado por el evento configurar tabla
    ''' <summary>
    ''' Current maintenance mode. Many routines assign it and then call ControlaModoInterno, which
    ''' may still correct it against the loaded data.
    ''' </summary>
    Dim ModoM As zModTipos.TipoModoMto = zModTipos.TipoModoMto.Inicial

    Dim mPermitirBorrar As Boolean = True
    Dim mPermitirEditar As Boolean = True
    Dim mPermitirCrear As Boolean = True
    Dim mPermitirSiguienteCodigo As Boolean = True

    ''' <summary>
    ''' Key parts split from a pipe-separated string. When not Nothing, Shown opens the record
    ''' straight into editing, and a successful disk save or a cancel closes the form.
    ''' </summary>
    Dim mEditarDirectamente() As String
    ''' <summary>
    ''' Key parts for a read-only open in Shown; Consultar ignores the request if any part is empty
    ''' or a non-string zero.
    ''' </summary>
    Dim mConsultarDirectamente() As String
    ''' <summary>
    ''' When set before the form is shown, Shown loads this row into zMto in Edicion mode, and a
    ''' successful save writes back into it and closes the form.
    ''' </summary>
    Dim mEditarDataRow As DataRow
    Dim mEditarObjeto As zMantenimiento

    Dim mVerErroresAlEntrar As Boolean
    ''' <summary>
    ''' Accumulates configuration errors found during the first load. When it is not empty, the
    ''' master binding is never resumed, and Shown displays the text and closes the form.
    ''' </summary>
    Dim ErrorStr As String = ""
    ''' <summary>
    ''' Holds the message of the exception caught while committing binding edits; empty means the
    ''' commit worked.
    ''' </summary>
    Dim bsErrorFinalizarEdicion As String = ""
    ''' <summary>
    ''' Re-entrancy guard for ControlaModoInterno: events raised while a mode is applied may call
    ''' back into it, and those nested calls return at once.
    ''' </summary>
    Dim BloqueoControlaModo As Boolean = False
    ''' <summary>
    ''' Clone of the primary key after the last successful read or move, or Nothing when the last
    ''' lookup found nothing. RealizarLecturaInterna compares against it so entering the same key
    ''' twice switches to editing.
    ''' </summary>
    Dim UltimosValoresClaveLeidos() As Object
    Dim FtecladoTactil As zFormTeclado
    Dim MiTamanyo As zMsgBox.EstiloBasico = zMsgBox.EstiloBasico.Pequenyo
    ''' <summary>
    ''' True once closing goes through Salir or AutoCierre. It stops the forced header-change
    ''' notifications and lets FormClosing close the form even in Edicion. OnShown resets it to
    ''' False.
    ''' </summary>
    Dim mProcesoSalir As Boolean
    ''' <summary>
    ''' Every user action locks this object, so toolbar clicks, keys and zFoco reads run one at a
    ''' time. Monitor locks are re-entrant on the same thread, which lets nested calls such as Salir
    ''' inside Grabar enter again without blocking.
    ''' </summary>
    Private ObjetoBloqueoProcesos As Object = New Object
    ''' <summary>
    ''' Set only while EditarInterno runs, so KeyDown swallows keys typed during the lock-and-read.
    ''' </summary>
    Private mInhibirTeclado As Boolean
    ''' <summary>
    ''' False until the first TecladoTactil call links the keyboard form to this window; after that,
    ''' calls only toggle it.
    ''' </summary>
    Private TecladoInicializado As Boolean = False
    ''' <summary>
    ''' Becomes True only after the Shown logic finishes; until then KeyDown swallows every key.
    ''' </summary>
    Private mOnShownFinalizado As Boolean = False

#End Region
    ''' <summary>
    ''' Configuration object handed to cfg_ActivarTabla handlers. Load reads it right after the
    ''' event and again when checking the configuration, so handlers must fill Ref_Mto, Ref_DataSet
    ''' and at least one binding source.
    ''' </summary>
    Public Class zClsMtoCfgForm
        Public ID_Ayuda As Integer
        Public Ref_Mto As zMantenimiento        'Referencia al Mantenimiento Lógico
        Public Ref_DataSet As DataSet           'Referencia al Dataset que pasan para la lectura
        Public zBS() As BindingSource           'Array de BindingSource que pasa
        Public TituloForm As String = ""        'Para poner el título arriba a la izquierda del formulario
        ''' <summary>
        ''' Pipe-separated key; when not empty, load splits it into mEditarDirectamente and replaces
        ''' any value set earlier through the EditarDirectamente property.
        ''' </summary>
        Public EditarDirectamente As String = ""
        ''' <summary>
        ''' Zero or less disables the limit. New records and next-code creation are refused when the
        ''' table already has at least this many rows; Editar refuses only when the count is
        ''' strictly greater.
        ''' </summary>
        Public LimiteNumRegistros As Integer = 0
        ''' <summary>
        ''' When False, SiguienteCodigo only proposes the next code in the key controls and returns
        ''' without locking or entering Edicion.
        ''' </summary>
        Public EditarTrasSiguienteCodigo As Boolean = True
        ''' <summary>
        ''' When True, a successful disk save empties zMto before the form returns to Inicial.
        ''' </summary>
        Public LimpiarDespuesDeGrabar As Boolean = True

        ''' <summary>
        ''' Number of binding sources stored so far; also the index the next one is written to.
        ''' </summary>
        Private nBs As Integer = 0

        ''' <summary>
        ''' Para controlar la navegación con el Binding
        ''' </summary>
        ''' <param name="Bs"></param>
        Public Sub AddBs(ByVal Bs As BindingSource)
            ' A Nothing source is ignored, so zBS stays Nothing until the first real source
            ' arrives; load reports that case as a missing AddBS.
            If Not Bs Is Nothing Then
                ' The array grows by one slot per call: after two calls nBs is 2 and zBS holds
                ' indices 0..1, so the third call does ReDim Preserve zBS(2) and stores at index
                ' 2.
                If nBs = 0 Then
                    ReDim zBS(0)
                Else
                    ReDim Preserve zBS(nBs)
                End If
                zBS(nBs) = Bs
                nBs += 1
            End If
        End Sub
        ''' <summary>
        ''' Si le pasas el form relativo al binding lanza una cruz roja si hay datos erróneos
        ''' </summary>
        ''' <param name="Bs"></param>
        Public Sub AddBsConErrorProvider(ByVal Bs As BindingSource, ByVal form As ContainerControl)
            ' The ErrorProvider reads row and column errors from the binding source and shows a
            ' blinking icon beside the bound controls of the given container; the source is then
            ' registered exactly as AddBs does.
            Dim EP As New ErrorProvider
            EP.DataSource = Bs
            EP.ContainerControl = form
            EP.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
            AddBs(Bs)
        End Sub
    End Class

    ''' <summary>
    ''' Reads True only when create, delete and edit are all allowed; setting it writes all three at
    ''' once and leaves PermitirSiguienteCodigo untouched.
    ''' </summary>
    Public Property PermitirCambios As Boolean
        Get
            Return mPermitirCrear And mPermitirBorrar And mPermitirEditar
        End Get
        Set(value As Boolean)
            mPermitirCrear = value
            mPermitirBorrar = value
            mPermitirEditar = value
        End Set
    End Property

    ''' <summary>
    ''' The Permitir flags are combined with zMto's own permission in ControlarBotonera, so a change
    ''' takes effect the next time a mode is applied.
    ''' </summary>
    Public Property PermitirCrear As Boolean
        Get
            Return mPermitirCrear
        End Get
        Set(value As Boolean)
            mPermitirCrear = value
        End Set
    End Property
    Public Property PermitirBorrar As Boolean
        Get
            Return mPermitirBorrar
        End Get
        Set(value As Boolean)
            mPermitirBorrar = value
        End Set
    End Property
    Public Property PermitirEditar As Boolean
        Get
            Return mPermitirEditar
        End Get
        Set(value As Boolean)
            mPermitirEditar = value
        End Set
    End Property
    Public Property PermitirSiguienteCodigo As Boolean
        Get
            Return mPermitirSiguienteCodigo
        End Get
        Set(value As Boolean)
            mPermitirSiguienteCodigo = value
        End Set
    End Property

    ''' <summary>
    ''' Get joins the parts with "|"; set splits on "|", so "A|12" becomes {"A","12"}. Nothing is
    ''' ignored, while an empty string yields a one-element array holding "", which still counts as
    ''' a direct-edit request in Shown.
    ''' </summary>
    Public Property EditarDirectamente As String Implements IParamEdicion.EditarDirectamente
        Get
            If mEditarDirectamente Is Nothing Then Return ""

            Return String.Join("|", mEditarDirectamente)
        End Get
        Set(value As String)
            If value Is Nothing Then
                Exit Property
            End If

            mEditarDirectamente = value.Split("|")
        End Set
    End Property

    ''' <summary>
    ''' Same pipe format as EditarDirectamente; Nothing is ignored and an empty string still
    ''' produces a one-element array.
    ''' </summary>
    Public Property ConsultarDirectamente As String Implements IParamEdicion.ConsultarDirectamente
        Get
            If mConsultarDirectamente Is Nothing Then Return ""

            Return String.Join("|", mConsultarDirectamente)
        End Get
        Set(value As String)
            If value Is Nothing Then
                Exit Property
            End If

            mConsultarDirectamente = value.Split("|")
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form is shown, because Shown is the only place that loads it into
    ''' zMto.
    ''' </summary>
    Public Property EditarDataRow As DataRow
        Get
            Return mEditarDataRow
        End Get
        Set(value As DataRow)
            mEditarDataRow = value
        End Set
    End Property

    ''' <summary>
    ''' Same rule as EditarDataRow: it is read only in Shown, and GrabarInterno and CancelarInterno
    ''' check it to decide whether to close after saving or cancelling.
    ''' </summary>
    Public Property EditarObjeto As zMantenimiento
        Get
            Return mEditarObjeto
        End Get
        Set(value As zMantenimiento)
            mEditarObjeto = value
        End Set
    End Property

    ''' <summary>
    ''' When True, Shown paints the validation errors of the loaded record right after the mode is
    ''' applied.
    ''' </summary>
    Public Property VerErroresAlEntrar As Boolean
        Get
            Return mVerErroresAlEntrar
        End Get
        Set(value As Boolean)
            mVerErroresAlEntrar = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only view of the current mode as last set by the navigation and edit routines.
    ''' </summary>
    Public ReadOnly Property ModoMantenimiento As zModTipos.TipoModoMto
        Get
            Return ModoM
        End Get
    End Property

    ''' <summary>
    ''' Hides up to five controls in one call; arguments left as Nothing are skipped.
    ''' </summary>
    Public Sub HideControl(ByVal C1 As Control, Optional ByVal C2 As Control = Nothing, Optional ByVal C3 As Control = Nothing, Optional ByVal C4 As Control = Nothing, Optional ByVal C5 As Control = Nothing)
        HC(C1)
        HC(C2)
        HC(C3)
        HC(C4)
        HC(C5)
    End Sub

    ''' <summary>
    ''' The control is both disabled and hidden, so it can neither be shown nor reached by focus.
    ''' </summary>
    Private Sub HC(ByVal C As Control)
        If Not C Is Nothing Then
            C.Enabled = False
            C.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Looks the Infragistics tab up by key, so an unknown key fails at that lookup; the tab is
    ''' disabled as well as hidden.
    ''' </summary>
    Public Sub HidePestanya(ByVal C As UltraTabControl, ByVal Key As String)
        C.Tabs(Key).Enabled = False
        C.Tabs(Key).Visible = False
    End Sub

    ''' <summary>
    ''' Only valid after the first load has created zFoco.
    ''' </summary>
    Public Function ControlActivo() As Control
        Return zFoco.ControlActivo()
    End Function

    ''' <summary>
    ''' DoEvents processes pending messages so the focus change and its validation have happened
    ''' before the caller continues.
    ''' </summary>
    Public Sub Enfocar(ByVal C As Control)
        zFoco.Enfocar(C, True)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs once per show, after the base Shown. The order matters: configuration errors close the
    ''' form first, then consult, direct edit, in-memory DataRow and in-memory object are handled,
    ''' each able to overwrite the mode set by the previous one, and only then is the mode applied
    ''' to controls and toolbar.
    ''' </summary>
    Private Sub zControlEvento_Shown()
        If DesignMode Then Exit Sub 'Si estamos en modo diseño salimos sin hacer nada!
        'Si hay error al configurar el formulario cerramos y mostramos el error
        If ErrorStr <> "" Then
            ' The message is shown only if the form is visible; Salir then closes it either way.
            If Me.Visible Then zInterCU.MessageBoxRENVEREL(ErrorStr, zClsTraducConfig.KdiAtencion,
                                                     MessageBoxButtons.OK, MessageBoxIcon.Error,
                                                     MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            Salir()
            Exit Sub
        End If

        'Si me mandan consultar directamente leo el registro
        If Not mConsultarDirectamente Is Nothing Then
            ' Consultar only sets ModoM; the mode is applied to the screen further down.
            Consultar(mConsultarDirectamente)
        End If

        'Si me mandan editar directamente entro en modo edición
        If Not mEditarDirectamente Is Nothing Then
            ' On failure ModoM has not become Edicion, so the direct Close passes FormClosing
            ' without being cancelled.
            If EditaroNuevo(mEditarDirectamente) = False Then
                zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7838),
                                      zClsTraducConfig.KdiAtencion,
                                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                      MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                Me.Close()
                Exit Sub
            End If
        End If

        'Si me mandan editar un DataRow
        If Not mEditarDataRow Is Nothing Then
            ' Loads the row and sets Edicion; the mode is applied below with the other cases.
            EditarDataRowMemoria()
        End If

        'Si me mandan editar un Obeto en Memoria
        If Not mEditarObjeto Is Nothing Then
            ' Same as the DataRow case but for a maintenance object held in memory.
            EditarObjetoMemoria()
        End If

        'Activar el Modo
        ControlaModo()

        ' Shows the initial validation icons when VerErroresAlEntrar was requested.
        If mVerErroresAlEntrar Then zVerErroresDeValidacion()

    End Sub

    ''' <summary>
    ''' First-load setup. It creates Cfg and zFoco, translates the toolbar, raises cfg_ActivarTabla,
    ''' copies the results (title, maintenance object, direct edit, dataset link, binding sources),
    ''' then raises the visibility, ordering, activation and control events with binding suspended,
    ''' records any missing configuration in ErrorStr and, only if everything is present, assigns
    ''' edit filters and resumes binding.
    ''' </summary>
    Private Sub zControlEvento_Load()

        ' Guarded so the setup runs once even if OnLoad fires again for the same instance.
        If Not LoadPorPrimeraVez Then Exit Sub
        LoadPorPrimeraVez = False

        If DesignMode Then Exit Sub

        ' A fresh configuration object that handlers fill; if nobody handles cfg_ActivarTabla, its
        ' defaults trigger the configuration errors below.
        Cfg = New zClsMtoCfgForm
        zFoco = New zClsFoco
        ' Background colour zFoco uses for the focused control.
        zFoco.ColorFoco = Color.FromArgb(252, 189, 157)
        TraducirFormulario()

        'Averiguamos que tengan puesto el evento configuraTabla y que además tengan puesto todo lo if necesario
        RaiseEvent cfg_ActivarTabla(Cfg)

        'Ponemos si necesario el TituloForm
        If Cfg.TituloForm <> "" Then
            ' The title gets three leading spaces and is upper-cased: "clientes" becomes "
            ' CLIENTES".
            Me.Text = "   " & Cfg.TituloForm.ToUpper
        End If

        zMto = Cfg.Ref_Mto

        ' A value set in the configuration replaces any EditarDirectamente passed in earlier.
        If Cfg.EditarDirectamente <> "" Then
            mEditarDirectamente = Cfg.EditarDirectamente.Split("|")
        End If

        'Enlasemos el Mto con el dataset si podemos
        If Not zMto Is Nothing And Not Cfg.Ref_DataSet Is Nothing Then
            ' Links the maintenance object to the dataset only when both were supplied.
            zMto.EnlazaConDataSet(Cfg.Ref_DataSet)
        End If

        'Pasamos los BindingSources que nos pasan a mi array bsLin
        If Not Cfg.zBS Is Nothing And Not zMto Is Nothing Then
            ' Makes room for every passed source: with 12 sources (UBound 11), 12 > 9 so bsLin
            ' becomes 0..12; even if none is the header, the sources fit in slots 1..12. With 9
            ' sources no resize is needed, because slots 1..9 already exist.
            If UBound(Cfg.zBS) + 1 > UBound(bsLin) Then ReDim Preserve bsLin(UBound(Cfg.zBS) + 1)

            'Asignamos en primera posición el detalle del mto para que sea el que se ponga por defecto   22/06/2010
            Dim n As Integer = 1
            Dim i As Integer
            ' Sorts the sources: the one bound to the header table goes to slot 0 and the rest
            ' keep their order from slot 1. For [Lineas, Cabecera, Otras] this gives
            ' bsLin(0)=Cabecera, bsLin(1)=Lineas, bsLin(2)=Otras; if several match the header, the
            ' last one wins. zMto.Cab must exist here.
            For i = 0 To UBound(Cfg.zBS)
                If Cfg.zBS(i).DataMember = zMto.Cab.TableName Then
                    bsLin(0) = Cfg.zBS(i)
                Else
                    bsLin(n) = Cfg.zBS(i)
                    n = n + 1
                End If
            Next
        End If

        'Para que no valide al hacer el enlace de datos
        BindingSuspender()

        ' Raised with binding suspended so visibility changes do not trigger validation of bound
        ' data.
        RaiseEvent cfg_ConfigurarVisibilidad()

        'Por defecto no salta la validación al añadir objetos al foco
        zFoco.DeshabilitarAlAdd = True
        ' Linked after DeshabilitarAlAdd is set, so the controls that handlers add in
        ' cfg_OrdenControles do not trigger validation as they are added.
        zFoco.EnlazarAMto(zMto)

        RaiseEvent cfg_OrdenControles(zFoco)

        RaiseEvent cfg_ActivacionControles(zFoco.Adc)

        RaiseEvent cfg_ConfigurarControles()

        ' The checks run after every configuration event, so a handler that fills Cfg late is
        ' still accepted; each missing piece adds one line to ErrorStr.
        If Cfg.Ref_Mto Is Nothing Then ErrorStr &= "NO SE HA CONFIGURADO EVENTO: cfg_ActivarTabla / Ref_Mto" & vbNewLine
        If Cfg.Ref_DataSet Is Nothing Then ErrorStr &= "NO SE HA CONFIGURADO EVENTO: cfg_ActivarTabla / Ref_DataSet" & vbNewLine
        If Cfg.zBS Is Nothing Then ErrorStr &= "NO SE HA CONFIGURADO EVENTO: cfg_ActivarTabla / AddBS" & vbNewLine
        If zFoco.NumeroControles = 0 Then ErrorStr &= "NO SE HA CONFIGURADO EVENTO: cfg_OrdenControles" & vbNewLine

        ' With any configuration error, edit filters are not assigned and binding stays suspended;
        ' Shown then shows the errors and closes the form.
        If ErrorStr = "" Then
            zFoco.AsignarFiltrosEdicion(Me, zMto, bsLin(0))

            'Si se lanza modalmente el formularios será el usuario el que lo cierre y no el botón Salir de la barra de herramientas
            If Me.Modal Then
                ' When shown modally, the form gets zForm's minimisable treatment and the buttons
                ' that link to or open other forms are hidden along with their separators.
                zForm.HacerFormularioSuperMinimizable(Me)
                Me.tsbEnlazar.Visible = False
                Me.tsbAbrirNuevoForm.Visible = False
                Me.ToolStripSeparator13.Visible = False
                Me.ToolStripSeparator14.Visible = False
            End If

            ' Resumes the binding suspended earlier; from here on, bound data drives validation
            ' again.
            BindingReanudar()
        End If

    End Sub

    ''' <summary>
    ''' Función que nos sirve para asiginar valores de objetos que no vienen de la BD (desde otros formularios p.ej)
    ''' </summary>
    ''' <param name="Ctrl"></param>
    ''' <param name="Valor"></param>
    ''' <remarks></remarks>
    Public Sub AsignarValorAControl(ByVal Ctrl As Control, ByVal Valor As Object)

        ' When Ctrl is one of the key controls, the value is treated as a key: outside editing
        ' zMto reads it, which leaves Seleccion if the record exists, and the mode is re-applied
        ' without writing the value into the control directly. Any other control gets the value
        ' through zFoco.
        For Each C As Control In zFoco.ControlesClave
            If Ctrl Is C Then
                If ModoM <> zModTipos.TipoModoMto.Edicion Then
                    'Le mandamos leer para dejarle en modo Seleccion
                    zMto.Leer(Valor.ToString)
                End If
                ControlaModo()
                Exit Sub
            End If
        Next
        zFoco.AsignarValorControl(Ctrl, Valor, True)
    End Sub

    ''' <summary>
    ''' Sets the toolbar for the given mode. Every action routine checks its own button's Enabled
    ''' before running, so this table also decides which function keys work. In Seleccion, for
    ''' example, Editar is on only when both zMto.PermitirEditar() and PermitirEditar are True.
    ''' </summary>
    Private Sub ControlarBotonera(ByVal Modo As zModTipos.TipoModoMto)
        Select Case Modo
            Case zModTipos.TipoModoMto.Inicial
                tsbPrimero.Enabled = True
                tsbAnterior.Enabled = True
                tsbSiguiente.Enabled = True
                tsbUltimo.Enabled = True
                tsbBuscar.Enabled = True
                ' Next-code needs both zMto's permission and the form's own
                ' PermitirSiguienteCodigo.
                tsbSiguienteCodigo.Enabled = zMto.PermitirSiguienteCodigo() And mPermitirSiguienteCodigo
                tsbAyuda.Enabled = True
                tsbGrabar.Enabled = False
                tsbEditar.Enabled = False
                tsbNuevo.Enabled = zMto.PermitirNuevo() And mPermitirCrear
                tsbCancelar.Enabled = False
                tsbEliminar.Enabled = False
                tsbListados.Enabled = True
                tsbDuplicar.Enabled = False
                tsbSalir.Enabled = True
            Case zModTipos.TipoModoMto.Seleccion
                tsbPrimero.Enabled = True
                tsbAnterior.Enabled = True
                tsbSiguiente.Enabled = True
                tsbUltimo.Enabled = True
                tsbBuscar.Enabled = True
                tsbSiguienteCodigo.Enabled = zMto.PermitirSiguienteCodigo() And mPermitirSiguienteCodigo
                tsbAyuda.Enabled = True
                tsbGrabar.Enabled = False
                tsbEditar.Enabled = zMto.PermitirEditar() And mPermitirEditar
                tsbNuevo.Enabled = zMto.PermitirNuevo() And mPermitirCrear
                tsbCancelar.Enabled = False
                tsbEliminar.Enabled = zMto.PermitirBorrar() And mPermitirBorrar
                tsbListados.Enabled = True
                ' Duplicar depends only on the maintenance object; the form has no flag of its own
                ' for it.
                tsbDuplicar.Enabled = zMto.PermitirDuplicarEnDisco(0)
                tsbSalir.Enabled = True
            Case zModTipos.TipoModoMto.Edicion
                tsbPrimero.Enabled = False
                tsbAnterior.Enabled = False
                tsbSiguiente.Enabled = False
                tsbUltimo.Enabled = False
                tsbBuscar.Enabled = True
                tsbSiguienteCodigo.Enabled = False
                tsbAyuda.Enabled = True
                tsbGrabar.Enabled = True
                tsbEditar.Enabled = False
                tsbNuevo.Enabled = False
                tsbCancelar.Enabled = True
                tsbEliminar.Enabled = False
                ' Listados is off during editing unless ForzarBotonListadosSiempreActivo is set.
                tsbListados.Enabled = ForzarBotonListadosSiempreActivo
                tsbDuplicar.Enabled = False
                ' With Salir disabled in Edicion, both Escape and the toolbar button are ignored,
                ' so the user must save or cancel first.
                tsbSalir.Enabled = False
        End Select

    End Sub

#Region "Funcions de la Botonera"
    ''' <summary>
    ''' The toolbar handlers only delegate; the function keys in KeyDown call the same routines, so
    ''' both paths share the same lock and Enabled checks.
    ''' </summary>
    Private Sub tsbPrimero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPrimero.Click
        Primero()
    End Sub
    Private Sub tsbAnterior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAnterior.Click
        Anterior()
    End Sub
    Private Sub tsbSiguiente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSiguiente.Click
        Siguiente()
    End Sub
    Private Sub tsbUltimo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbUltimo.Click
        Ultimo()
    End Sub
    Private Sub tsbBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbBuscar.Click
        Buscar()
    End Sub

    Private Sub tsbAyuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAyuda.Click
        Ayuda()
    End Sub
    Private Sub tsbGrabar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Grabar()
    End Sub
    Private Sub tsbEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEditar.Click
        Editar()
    End Sub
    Private Sub tsbNuevo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbNuevo.Click
        Nuevo()
    End Sub
    Private Sub tsbCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Cancelar()
    End Sub
    Private Sub tsbEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEliminar.Click
        Eliminar()
    End Sub
    Private Sub tsbSiguienteCodigo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSiguienteCodigo.Click
        SiguienteCodigo()
    End Sub

    Private Sub tsbTecladoTactil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbTecladoTactil.Click
        TecladoTactil()
    End Sub

    Private Sub tsbListados_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbListados.Click
        Listados()
    End Sub

    ''' <summary>
    ''' Passing True makes Salir honour the disabled state of the button during editing.
    ''' </summary>
    Private Sub tsbSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSalir.Click
        Salir(True)
    End Sub

    Private Sub tsbEnlazar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbEnlazar.Click
        EnlazarConOtroForm()
    End Sub

    Private Sub tsbAbrirNuevoForm_Click(sender As Object, e As EventArgs) Handles tsbAbrirNuevoForm.Click
        AbrirNuevoForm()
    End Sub

    Private Sub tsbDuplicar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbDuplicar.Click
        DuplicarRegistro()
    End Sub
#End Region

    ''' <summary>
    ''' A close that did not come from Salir or AutoCierre is cancelled while in Edicion, and the
    ''' window is restored instead. Outside editing, a minimised window is restored before it
    ''' closes. DoEvents lets each state change be processed before continuing.
    ''' </summary>
    Private Sub zFormBase_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not mProcesoSalir Then
            If ModoM = zModTipos.TipoModoMto.Edicion Then
                e.Cancel = True
                System.Windows.Forms.Application.DoEvents()
                Me.WindowState = FormWindowState.Normal
                System.Windows.Forms.Application.DoEvents()
            Else
                'Si cargamos un formulario desde el menú de Windows offline 
                'en Windows 8.1 el WindowState se queda oculto... rara vez
                'pero sucede!!! Esto pasa con unos pocos formularios del (menú proveedores)
                If Me.WindowState = FormWindowState.Minimized Then
                    Me.WindowState = FormWindowState.Normal
                    System.Windows.Forms.Application.DoEvents()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keys are swallowed while EditarInterno runs and until the Shown logic has finished, so no
    ''' action can start on a half-configured form.
    ''' </summary>
    Private Sub FormBase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If mInhibirTeclado Then
            e.Handled = True
            Exit Sub
        End If

        If mOnShownFinalizado = False Then
            e.Handled = True
            Exit Sub
        End If

        ' Alt+F4 is marked handled here so it does not fall through to the F4 Editar mapping
        ' below.
        If e.KeyCode = Keys.F4 Then
            If e.Alt Then
                e.Handled = True
                Exit Sub
            End If
        End If

        ' Only F1 and F3 check their button here; the other keys rely on the Enabled check inside
        ' the called routine. Ayuda and Listados have no such check of their own.
        Select Case e.KeyCode
            Case Keys.F1     'Ayuda
                If Me.tsbAyuda.Enabled Then Ayuda()
            Case Keys.F2    'Eliminar
                Eliminar()
            Case Keys.F3     'Listados
                If Me.tsbListados.Enabled Then Listados()
            Case Keys.F4    'Editar
                Editar()
            Case Keys.F5     'Grabar
                Grabar()
            Case Keys.F6    'Cancelar
                Cancelar()
            Case Keys.F7    'Nuevo
                Nuevo()
            Case Keys.F8     'SiguienteCodigo
                SiguienteCodigo()
            Case Keys.F9     'TecladoTactil
                TecladoTactil()
            Case Keys.F11     'Buscador
                Buscar()
            Case Keys.F12     'DuplicarRegistro
                DuplicarRegistro()
            Case Keys.Escape    'Salir (Implementado desde el KeyPreview)
                ' If the active control is a TellaNoEditorCodigo with its list open, Escape is
                ' left to close that list instead of the form.
                If (Not zFoco.ControlActivo Is Nothing) AndAlso
                    (TypeOf (zFoco.ControlActivo) Is TellaNoEditorCodigo) Then
                    Dim C As TellaNoEditorCodigo
                    C = CType(zFoco.ControlActivo, TellaNoEditorCodigo)
                    If C.IsDroppedDown Then
                        Exit Sub
                    End If
                End If
                Salir(True)

            ' Home, Page Up, Page Down and End map to first, previous, next and last record, with
            ' the same Enabled checks as the toolbar.
            Case Keys.Home   '15/02/2013
                Primero()
            Case Keys.PageUp '15/02/2013
                Anterior()
            Case Keys.PageDown '15/02/2013
                Siguiente()
            Case Keys.End   '15/02/2013
                Ultimo()
        End Select
    End Sub

    ''' <summary>
    ''' Passes zFoco's action-button event through to the derived form, including any Valor or
    ''' Cancel a handler sets.
    ''' </summary>
    Private Sub zFoco_BotonDeAccionPulsado(ByVal Identificador As String, ByRef Valor As Object, ByVal Dr As System.Data.DataRow, ByRef Cancel As Boolean) Handles zFoco.BotonDeAccionPulsado
        RaiseEvent cfg_BotonDeAccionPulsado(Identificador, Valor, Dr, Cancel)
    End Sub

    ''' <summary>
    ''' Ignored while the layout is suspended, which covers the whole first load through OnLoad.
    ''' </summary>
    Private Sub zFoco_CambioCabecera(ByVal muTabla As String, ByVal muCampo As String, ByVal muValor As String) Handles zFoco.CambioCabecera
        If Not LayoutSuspendido Then
            If IsNothing(zMto.Cab) Then Exit Sub 'Esto pasa si se ha cargado una fila duplicada con duplicador WS
            zVerErroresDeValidacion()
            ' Validation errors are refreshed even when there is no data, but handlers are only
            ' told about a header change when a record is loaded.
            If Not zMto.HayDatos() Then Exit Sub
            RaiseEvent CambioCabecera(muTabla, muCampo, muValor)
        End If
    End Sub

    ''' <summary>
    ''' zFoco asks the form to repaint error icons, typically after it validates a control.
    ''' </summary>
    Private Sub zFoco_ActualizaVisualizacionErrores() Handles zFoco.ActualizaVisualizacionErrores
        zVerErroresDeValidacion()
    End Sub

    ''' <summary>
    ''' Raised by zFoco when key values are entered. It follows the same lock, block and
    ''' forced-notification pattern as the toolbar actions, without a button check.
    ''' </summary>
    Private Sub zFoco_RealizarLectura() Handles zFoco.RealizarLectura
        SyncLock ObjetoBloqueoProcesos
            zMto.BloquearEventoCambioCabecera = True
            RealizarLecturaInterna()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Does nothing unless every key part is filled. Entering the key of the record just read
    ''' again, without Alt held and with Editar enabled, switches to editing; otherwise the key is
    ''' read. A hit stores a clone of the key, and a miss puts the typed values back into the key
    ''' controls and forgets the last key. The mode is re-applied in both read cases.
    ''' </summary>
    Private Sub RealizarLecturaInterna()
        Dim Codigo() As Object = ValoresClaveCorrectos()
        If Not Codigo Is Nothing Then
            zFoco.ValidarControlClave(Nothing)

            'Para avisar con el autocodigo de que no existe el código
            If zMto.HayErroresEnClavePrimaria Then Exit Sub
            If zMto.ClavePrimariaIgualA(UltimosValoresClaveLeidos) AndAlso
            Not My.Computer.Keyboard.AltKeyDown AndAlso
            tsbEditar.Enabled Then
                EditarInterno()
            Else
                If zMto.Leer(Codigo) Then
                    ' Cloned so later changes to zMto's key array do not alter the stored copy
                    ' used for the same-key comparison.
                    UltimosValoresClaveLeidos = CType(zMto.ClavePrimariaCabecera_Valores().Clone(), Object())
                Else
                    zFoco.AsignarValorControles(zFoco.ControlesClave, Codigo)
                    UltimosValoresClaveLeidos = Nothing
                End If
                ControlaModoInterno()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first call creates the touch keyboard form, links it to this window and activates it;
    ''' later calls only toggle zActivo. The form is kept until zLiberarRecursos.
    ''' </summary>
    Private Sub TecladoTactil()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbTecladoTactil.Enabled Then Exit Sub
            If FtecladoTactil Is Nothing Then
                FtecladoTactil = New zFormTeclado
            End If
            If Not TecladoInicializado Then
                FtecladoTactil.zEnlazarFormularioATeclado(Me)
                TecladoInicializado = True
                FtecladoTactil.zActivo = True
            Else
                FtecladoTactil.zActivo = Not FtecladoTactil.zActivo
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Navigation wrapper. Focus goes to the key control first, and header-change events stay
    ''' blocked until the move and mode update are done, so handlers get one notification for the
    ''' final record.
    ''' </summary>
    Private Sub Primero()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbPrimero.Enabled Then Exit Sub
            zFoco.EnfocarClave(False)
            zMto.BloquearEventoCambioCabecera = True
            PrimeroInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Uses the raw key values rather than ValoresClaveCorrectos because only the leading part has
    ''' to be filled. When the navigation column is not the first, the first key part must not be
    ''' empty: with key (Empresa, Codigo), nCol 1 and Empresa empty, a warning is shown and nothing
    ''' moves.
    ''' </summary>
    Private Sub PrimeroInterno()
        zMto.HayDatos()
        Dim Codigos() As Object = zFoco.ValoresClave()
        Dim nCol As Integer = zFoco.IndiceColumnaClave

        'Si el primer código clave está vacío avisamos y no nos movemos
        If nCol <> 0 Then
            If zSQL.ValorToStringSQL(Codigos(0)) = "" Then
                zInterCU.MessageBoxOk(zTraduccion.Traduc(7841), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        End If

        ' zMto receives the key columns, the current values and the column to move on; afterwards
        ' the last-read key is updated or cleared and the mode is re-applied without changing
        ' tabs.
        zMto.Primero(zFoco.ColumnasClave, Codigos, nCol)
        If zMto.HayDatos() Then
            UltimosValoresClaveLeidos = CType(zMto.ClavePrimariaCabecera_Valores().Clone(), Object())
        Else
            UltimosValoresClaveLeidos = Nothing
        End If
        ControlaModoInterno(False)
    End Sub

    Private Sub Anterior()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbAnterior.Enabled Then Exit Sub
            zFoco.EnfocarClave(False)
            zMto.BloquearEventoCambioCabecera = True
            AnteriorInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Needs a complete key: if any part is empty or a non-string zero, nothing moves and the mode
    ''' is left as it was.
    ''' </summary>
    Private Sub AnteriorInterno()
        'hay datos seleccionados
        zMto.HayDatos()
        Dim Codigo() As Object = ValoresClaveCorrectos()
        If Not Codigo Is Nothing Then
            Dim nCol As Integer = zFoco.IndiceColumnaClave

            zMto.Anterior(zFoco.ColumnasClave, Codigo, nCol)
            If zMto.HayDatos() Then
                UltimosValoresClaveLeidos = CType(zMto.ClavePrimariaCabecera_Valores().Clone(), Object())
            Else
                UltimosValoresClaveLeidos = Nothing
            End If
            ControlaModoInterno(False)
        End If
    End Sub

    Private Sub Siguiente()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbSiguiente.Enabled Then Exit Sub
            zFoco.EnfocarClave(False)
            zMto.BloquearEventoCambioCabecera = True
            SiguienteInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Same rules as AnteriorInterno, moving forward on the navigation column.
    ''' </summary>
    Private Sub SiguienteInterno()
        zMto.HayDatos()
        Dim Codigo() As Object = ValoresClaveCorrectos()
        If Not Codigo Is Nothing Then
            Dim nCol As Integer = zFoco.IndiceColumnaClave

            zMto.Siguiente(zFoco.ColumnasClave, Codigo, nCol)
            If zMto.HayDatos() Then
                UltimosValoresClaveLeidos = CType(zMto.ClavePrimariaCabecera_Valores().Clone(), Object())
            Else
                UltimosValoresClaveLeidos = Nothing
            End If
            ControlaModoInterno(False)
        End If
    End Sub

    Private Sub Ultimo()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbUltimo.Enabled Then Exit Sub
            zFoco.EnfocarClave(False)
            zMto.BloquearEventoCambioCabecera = True
            UltimoInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Same leading-key check and bookkeeping as PrimeroInterno, moving to the last record.
    ''' </summary>
    Private Sub UltimoInterno()
        zMto.HayDatos()
        Dim Codigos() As Object = zFoco.ValoresClave()
        Dim nCol As Integer = zFoco.IndiceColumnaClave

        'Si el primer código clave está vacío avisamos y no nos movemos
        If nCol <> 0 Then
            If zSQL.ValorToStringSQL(Codigos(0)) = "" Then
                zInterCU.MessageBoxOk(zTraduccion.Traduc(7841), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If
        End If

        zMto.Ultimo(zFoco.ColumnasClave, Codigos, nCol)
        If zMto.HayDatos() Then
            UltimosValoresClaveLeidos = CType(zMto.ClavePrimariaCabecera_Valores().Clone(), Object())
        Else
            UltimosValoresClaveLeidos = Nothing
        End If
        ControlaModoInterno(False)
    End Sub

    ''' <summary>
    ''' Outside editing, zFoco.Adc first tries a searcher tied to the active control; only when none
    ''' is launched and a default key-table query exists is zFormBuscador shown. On OK the chosen
    ''' code is read, or a virtual new record with that code is created, and the mode is re-applied.
    ''' In editing only the control's searcher is tried. FormBus is disposed even when it was never
    ''' shown.
    ''' </summary>
    Private Sub Buscar()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbBuscar.Enabled Then Exit Sub
            Using FormBus As New zFormBuscador
                If ModoM <> zModTipos.TipoModoMto.Edicion Then
                    If zFoco.Adc.LanzaBuscadorDeControl(zFoco.ControlActivo()) = False Then
                        'Para lanzar buscador de defecto
                        If zFoco.BuscadorClaveTablaSQL <> "" Then
                            FormBus.EnlaceDatos(zFoco.BuscadorClaveTablaSQL, zFoco.BuscadorClaveColumnasSQL, "", "", 0)
                            If FormBus.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                                If Not zMto.Leer(FormBus.CodSeleccionado) Then zMto.NuevoVirtual(FormBus.CodSeleccionado)
                                ControlaModo()
                            End If
                        End If
                    End If
                Else
                    zFoco.Adc.LanzaBuscadorDeControl(zFoco.ControlActivo())
                End If
            End Using
        End SyncLock
    End Sub

    ''' <summary>
    ''' Same blocking pattern as the other actions, without moving focus to the key control first.
    ''' </summary>
    Private Sub SiguienteCodigo()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbSiguienteCodigo.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            SiguienteCodigoInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Forces Inicial and applies it, then asks zMto to propose the next code and checks each part
    ''' against its control's MaxLength. Unless the configuration says to stop after proposing, it
    ''' then checks key errors and the record limit, and tries up to twenty times to lock a record
    ''' that is not already on disk before entering Edicion.
    ''' </summary>
    Private Sub SiguienteCodigoInterno()
        Dim Codigo() As Object = zFoco.ValoresClave()

        ModoM = zModTipos.TipoModoMto.Inicial
        ControlaModoInterno()
        Dim R As Boolean = zMto.NuevoConAutocodigo(zFoco.ColumnasClave, Codigo)
        If R Then
            Dim Rs As zClsRestriccion
            ' The key parts are matched to the key controls by index, so both lists must have the
            ' same order and length. With MaxLength 4, a proposed 10000 (five characters) rejects
            ' the code.
            For i = 0 To Codigo.Length - 1
                Rs = zFoco.RestriccionDeControl(zFoco.ControlesClave(i))               'Miramos el tamaño 
                If Not Rs Is Nothing AndAlso Codigo(i).ToString.Length > Rs.MaxLength Then 'Si es mayor al tamaño no damos el código
                    R = False
                End If
            Next
            If Not R Then zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7844), zClsTraducConfig.KdiAtencion,
                                                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                                 MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
        End If

        ' When editing after next-code is disabled, the proposed code just stays in the key
        ' controls in Inicial mode.
        If Not Cfg.EditarTrasSiguienteCodigo Then
            Exit Sub
        End If

        If R Then
            'Hemos introducido el código por teclado y activamos modo edición. 
            'Bloqueamos el registro para permitir la edición y hacemos comprobaciones iniciales
            If zMto.HayErroresEnClavePrimaria Then
                'Estamos en la clave primaria algo está mal
                zInterCU.MessageBoxRENVEREL("CÓDIGO ERRÓNEO", zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                       MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                ControlaModoInterno() 'Pasa a Modo Seleccion
                zFoco.AsignarValorControles(zFoco.ControlesClave, Codigo)
                Exit Sub
            End If

            'Comprobar número máximo de registros que permiten
            If Cfg.LimiteNumRegistros > 0 AndAlso zTableAdapter.DameNumRegistrosTabla(zMto.Cab.TableName) >= Cfg.LimiteNumRegistros Then
                zInterCU.MessageBoxRENVEREL(String.Format(zTraduccion.Traduc(7846), Cfg.LimiteNumRegistros), zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                       MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                ControlaModoInterno()
                Exit Sub
            End If

            Dim Rep As Boolean = False
            Dim VirtualMoves As Integer
            'Número de repeticiones en el caso en que exista el autocodigo para el caso en que haya cliente primero
            For VirtualMoves = 1 To 20
                If zMto.NuevoConBloqueo(Codigo) Then 'Bloquea el registro lo graba virtualmente y lo trae independientemente si existe en el disco...
                    If zMto.ExisteRegistroEnDisco(Codigo) Then
                        'Ha encontrado el Autonumérico bloqueado en el disco
                        zMto.Desbloquear(False)
                        zMto.IncrementaVectorValoresClave(Codigo)
                    Else 'No existe en el disco
                        ModoM = zModTipos.TipoModoMto.Edicion
                        Rep = True
                        Exit For 'Salimos del FOR con modo edicion
                    End If
                Else 'En el caso que no pueda leer el codigo de autonumérico, incrementa el codigo
                    zMto.IncrementaVectorValoresClave(Codigo)
                End If
            Next

            ' Applies whichever mode resulted: Edicion on success, otherwise the mode left by the
            ' attempts.
            ControlaModoInterno()
            If Not Rep Then
                zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7847) & " " & zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                       MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the help entry configured in Cfg.ID_Ayuda and returns focus to the active control. It
    ''' has no lock or Enabled check; F1 checks the button before calling it.
    ''' </summary>
    Private Sub Ayuda()
        zClsAyuda.Mostrar(Cfg.ID_Ayuda)
        zFoco.EnfocarActivo(True)
    End Sub

    ''' <summary>
    ''' The wait cursor covers the whole save. The forced header notification happens only when the
    ''' user actually confirmed a save (HeGrabado).
    ''' </summary>
    Private Sub Grabar()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbGrabar.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            GrabarInterno()
            Me.Cursor = System.Windows.Forms.Cursors.Default
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                If HeGrabado Then
                    zMto.ForzarLanzamientoCambioCabecera()
                End If
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Validates everything first and then asks for confirmation; the wording differs for in-memory
    ''' edits. After Yes and no veto, one of three paths runs: write back into the DataRow, write
    ''' back into the object, or save to disk. The first two close the form on success; failures
    ''' show zMto's exception text and stay in editing.
    ''' </summary>
    Private Sub GrabarInterno()
        HeGrabado = False
        HeCancelado = False
        'Comprobar
        If ComprobarMantenimiento() Then
            Dim R As DialogResult

            If Not mEditarDataRow Is Nothing OrElse mEditarObjeto IsNot Nothing Then
                R = zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7848), zClsTraducConfig.KdiAtencion,
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                                           MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            Else
                R = zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7849), zClsTraducConfig.KdiAtencion,
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                                           MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            End If

            If R = Windows.Forms.DialogResult.Yes Then
                Dim Cancel As Boolean
                HeGrabado = True

                RaiseEvent cfg_AntesDeGrabarRegistro(Cancel)
                If Not Cancel Then
                    If Not mEditarDataRow Is Nothing Then
                        If zMto.DataRow_MtoGrabar(mEditarDataRow, True, True) Then
                            Salir()
                        Else
                            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7852) & " " & zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                        End If
                    ElseIf (Not mEditarObjeto Is Nothing) Then
                        If zMto.Objeto_MtoGrabar(mEditarObjeto, True, True) Then
                            Salir()
                        Else
                            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7852) & " " & zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                        End If
                    Else
                        ' The flags passed to Grabar are kept as they are; on success the form
                        ' returns to Inicial, and a form opened for direct editing closes.
                        If zMto.Grabar(False, True, True, True) Then
                            RaiseEvent cfg_DespuesDeGrabarRegistro()
                            If Cfg.LimpiarDespuesDeGrabar Then zMto.Limpiar() 'Lo limpiamos todo
                            ModoM = zModTipos.TipoModoMto.Inicial
                            ControlaModoInterno() 'Volvemos al Modo Inicial
                            If Not mEditarDirectamente Is Nothing Then Salir() : Exit Sub
                        Else
                            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7853) & " " & zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears all error icons, gets the message text from zMto, then marks every control bound to
    ''' each erroring column of the first header row. The returned text is empty when there are no
    ''' errors, which ComprobarMantenimiento relies on.
    ''' </summary>
    Private Function zVerErroresDeValidacion() As String
        Dim Mensaje As String = ""

        ErrorProviderBase.Clear()
        Mensaje = zMto.ListaErroresValidacion               'Actualizamos la cadena de mensaje
        If zMto.Cab.HasErrors Then
            Dim dr As DataRow
            dr = zMto.Cab.Rows.Item(0)
            For Each Col As DataColumn In dr.GetColumnsInError

                Dim Controles As List(Of Control) = zFoco.DameListaControlesAsociadosAColumna(Col.ColumnName)
                For Each itemControl As Control In Controles
                    ErrorProviderBase.SetError(itemControl, dr.GetColumnError(Col))
                Next

            Next
        End If
        Return Mensaje
    End Function

    ''' <summary>
    ''' Same blocking pattern; the Enabled check means Editar only works in Seleccion with edit
    ''' permission.
    ''' </summary>
    Private Sub Editar()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbEditar.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            EditarInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Runs a chain of checks in which the first failure sets the local message: complete key,
    ''' record limit, key errors, locked read, then existence of the data. Only if all pass does the
    ''' mode become Edicion. The mode is re-applied either way, and on key or limit problems the
    ''' typed key values are written back into their controls.
    ''' </summary>
    Private Sub EditarInterno()
        Dim ErrorStr As String = ""
        mInhibirTeclado = True
        zFoco.ValidarControlClave(Nothing)
        Dim Codigo() As Object = ValoresClaveCorrectos()
        Dim ControlsToChangetoEmpty As Boolean
        If Codigo Is Nothing Then ErrorStr = zTraduccion.Traduc(7854)
        'Comprobar número máximo de registros que permiten
        If ErrorStr = "" Then
            ' This limit uses strictly greater: with a limit of 100, editing is allowed at 100
            ' rows and refused at 101.
            If Cfg.LimiteNumRegistros > 0 AndAlso zTableAdapter.DameNumRegistrosTabla(zMto.Cab.TableName) > (Cfg.LimiteNumRegistros) Then
                ErrorStr = String.Format(zTraduccion.Traduc(7855), Cfg.LimiteNumRegistros) 'Mensaje que No permite crear Nuevo Registro
                ControlsToChangetoEmpty = True ' Label = "" para las claves
            End If
        End If
        If ErrorStr = "" Then
            If zMto.HayErroresEnClavePrimaria Then
                ErrorStr = zTraduccion.Traduc(7857)
                ControlsToChangetoEmpty = True
            End If
        End If

        If ErrorStr = "" Then
            ' On a failed locked read, zMto's exception text becomes the message shown.
            If Not zMto.LeerConBloqueo(True, Codigo) Then
                ErrorStr = zMto.CadenaExcepcion
            End If
        End If

        If ErrorStr = "" AndAlso Not zMto.HayDatos() Then
            ErrorStr = zTraduccion.Traduc(7858) 'No existe el código especificado
        End If

        If ErrorStr = "" Then
            ModoM = zModTipos.TipoModoMto.Edicion
        Else
            zInterCU.MessageBoxOk(ErrorStr, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Grande, 0, False)
        End If
        ' Re-applied even on failure, so the toolbar matches whatever data zMto now holds.
        ControlaModoInterno()
        If ControlsToChangetoEmpty Then zFoco.AsignarValorControles(zFoco.ControlesClave, Codigo)
        mInhibirTeclado = False
    End Sub

    ''' <summary>
    ''' Overridable so derived forms can replace or extend the new-record action; overrides keep the
    ''' lock only if they call the base.
    ''' </summary>
    Protected Overridable Sub Nuevo()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbNuevo.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            NuevoInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' Checks in order: complete key, key errors, record limit, and that the code does not already
    ''' exist. It then creates and locks the record and checks the key again, unlocking if it is
    ''' wrong, before entering Edicion. Every failure shows a message and re-applies the mode.
    ''' </summary>
    Private Sub NuevoInterno()
        zFoco.ValidarControlClave(Nothing)
        Dim Codigo() As Object = ValoresClaveCorrectos()

        'Comprobamos que Codigo no sea nothing y que el tamaño del Codigo sea el apropiado
        If Codigo Is Nothing Then
            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7854), zClsTraducConfig.KdiAtencion,
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            ControlaModoInterno()
            Exit Sub
        End If

        'Comprobar que los códigos que nos dan no estan vacíos (Hay Errores en la Clave Primaria)
        If zMto.HayErroresEnClavePrimaria Then
            'El codigo está mal
            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7857), zClsTraducConfig.KdiAtencion,
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            ControlaModoInterno() 'Pasa a Modo Inicial
            zFoco.AsignarValorControles(zFoco.ControlesClave, Codigo)
            Exit Sub
        End If

        'Comprobar número máximo de registros que permiten
        If Cfg.LimiteNumRegistros > 0 AndAlso zTableAdapter.DameNumRegistrosTabla(zMto.Cab.TableName) >= (Cfg.LimiteNumRegistros) Then
            zInterCU.MessageBoxRENVEREL(String.Format(zTraduccion.Traduc(7846), Cfg.LimiteNumRegistros), zClsTraducConfig.KdiAtencion,
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)              'Mensaje que No permite crear Nuevo Registro
            ControlaModoInterno()
            Exit Sub
        End If

        'Miramos si existe el código en la bbdd
        zMto.Leer(Codigo)
        ' When the code exists, the record has just been loaded, so re-applying the mode moves
        ' Inicial to Seleccion and shows it.
        If zMto.HayDatos Then                      'Si existe envia el Mensaje
            zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7862), zClsTraducConfig.KdiAtencion,
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                  MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)      'Mensaje de que ya existe en la bbdd
            ControlaModoInterno()
        Else
            'Miramos si se ha podido crear un nuevo registro
            If Not zMto.NuevoConBloqueo(Codigo) Then
                zInterCU.MessageBoxRENVEREL(zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                       MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                ControlaModoInterno()
                Exit Sub
            End If
            'El codigo está mal 
            If zMto.HayErroresEnClavePrimaria Then
                ' The lock taken by NuevoConBloqueo is released before the error is reported, so
                ' no record stays locked.
                zMto.Desbloquear(False)
                zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7857), zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                       MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
                ControlaModoInterno() 'Pasa a Modo Inicial
                Exit Sub
            End If
            ModoM = zModTipos.TipoModoMto.Edicion
            ControlaModoInterno()
        End If
    End Sub

    ''' <summary>
    ''' Before the lookup, the first binding is removed from each hidden key control that has one.
    ''' Success sets Edicion but does not apply it to the screen; the caller must call ControlaModo,
    ''' as Shown does.
    ''' </summary>
    Public Function EditaroNuevo(ParamArray Codigo() As Object) As Boolean

        For Each c As Control In zFoco.ControlesClave
            If c IsNot Nothing AndAlso Not c.Visible AndAlso c.DataBindings.Count > 0 Then
                c.DataBindings.RemoveAt(0)
            End If
        Next

        If zMto.Leer_o_Nuevo_ConBloqueo(Codigo) Then
            ModoM = zModTipos.TipoModoMto.Edicion
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Removes the first binding from hidden key controls, then gives up without reading if any
    ''' part is empty or a non-string whose text is "0": (5, 0) is ignored, while ("A", "0") is
    ''' read. A hit sets Seleccion; a miss creates a virtual new record with the code and sets
    ''' Inicial. The mode is not applied here.
    ''' </summary>
    Public Sub Consultar(ParamArray Codigo() As Object)

        'Estemos en el form estemos en la clave
        For Each c As Control In zFoco.ControlesClave
            If c IsNot Nothing AndAlso Not c.Visible AndAlso c.DataBindings.Count > 0 Then
                c.DataBindings.RemoveAt(0)
            End If
        Next
        Dim Code As String
        For Each o As Object In Codigo
            Code = zClsString.StringDeObjeto(o)
            If Code = "" OrElse (Not TypeOf o Is String AndAlso Code = "0") Then
                Exit Sub
            End If
        Next

        If zMto.Leer(Codigo) Then
            ModoM = zModTipos.TipoModoMto.Seleccion
        Else
            zMto.NuevoVirtual(Codigo)
            ModoM = zModTipos.TipoModoMto.Inicial
        End If
    End Sub

    ''' <summary>
    ''' Loads the caller's row into zMto without any disk lock and sets Edicion; when data is
    ''' present it validates at once so initial errors are visible.
    ''' </summary>
    Private Sub EditarDataRowMemoria()

        'Estemos en el form estemos en la clave
        For Each c As Control In zFoco.ControlesClave
            If Not c Is Nothing AndAlso Not c.Visible AndAlso c.DataBindings.Count > 0 Then
                c.DataBindings.RemoveAt(0)
            End If
        Next


        zMto.DataRow_MtoLeer(mEditarDataRow)
        ModoM = zModTipos.TipoModoMto.Edicion
        If zMto.HayDatos Then zFoco.ValidarMantenimiento()          'Mostramos los errores iniciales
    End Sub

    ''' <summary>
    ''' Same as the DataRow case for an object in memory, without the initial validation.
    ''' </summary>
    Private Sub EditarObjetoMemoria()

        'Estemos en el form estemos en la clave
        For Each c As Control In zFoco.ControlesClave
            If c IsNot Nothing AndAlso Not c.Visible AndAlso c.DataBindings.Count > 0 Then
                c.DataBindings.RemoveAt(0)
            End If
        Next


        zMto.Objeto_MtoLeer(mEditarObjeto)
        ModoM = zModTipos.TipoModoMto.Edicion
    End Sub

    ''' <summary>
    ''' Same blocking pattern; the forced header notification happens only if the user confirmed the
    ''' cancel.
    ''' </summary>
    Private Sub Cancelar()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbCancelar.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            CancelarInterno()
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                If HeCancelado Then
                    zMto.ForzarLanzamientoCambioCabecera()
                End If
            End If
        End SyncLock

    End Sub
    ''' <summary>
    ''' The confirmation defaults to No. Once confirmed, the active control reverts, and
    ''' zMto.AntesDeCancelar and then the handlers may veto. Otherwise binding edits are dropped and
    ''' the mode becomes Seleccion. In-memory edits close the form; disk edits are cancelled in zMto
    ''' and the mode is re-applied, which drops to Inicial if no data remains, and direct-edit forms
    ''' close.
    ''' </summary>
    Private Sub CancelarInterno()
        HeGrabado = False
        HeCancelado = False
        If zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7864), zClsTraducConfig.KdiAtencion,
                                 MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation,
                                 MessageBoxDefaultButton.Button2, MiTamanyo, 0, False) = Windows.Forms.DialogResult.Yes Then
            HeCancelado = True
            zFoco.CancelarControl(Nothing)                 ' Cancelamos el control para que coja el antiguo valor
            Dim Cancel As Boolean
            zMto.AntesDeCancelar(zMto.ProcesoEnDisco, Cancel)
            If Not Cancel Then
                RaiseEvent cfg_AntesDeCancelarRegistro(Cancel)
                If Not Cancel Then
                    bsCancelarEdicion()                 ' Cancelamos la edición de los bindingsource
                    ModoM = zModTipos.TipoModoMto.Seleccion
                    If Not mEditarDataRow Is Nothing Or Not mEditarObjeto Is Nothing Then
                        Salir()
                    Else
                        zMto.Cancelar()
                        ControlaModoInterno()
                        If Not mEditarDirectamente Is Nothing Then Salir()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The record is locked for the whole delete dialog and operation and is unlocked afterwards
    ''' whether or not the delete happened; if the lock fails, only a message is shown.
    ''' </summary>
    Private Sub Eliminar()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbEliminar.Enabled Then Exit Sub
            zMto.BloquearEventoCambioCabecera = True
            If zMto.Bloquear() Then
                EliminarInterno()
                zMto.Desbloquear(False)
            Else
                zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7865), zClsTraducConfig.KdiAtencion,
                                   MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                   MessageBoxDefaultButton.Button2, MiTamanyo, 0, False)
            End If
            zMto.BloquearEventoCambioCabecera = False
            If Not mProcesoSalir Then
                zMto.ForzarLanzamientoCambioCabecera()
            End If
        End SyncLock

    End Sub

    ''' <summary>
    ''' The confirmation defaults to No. Pending binding edits are dropped before the delete so
    ''' uncommitted changes are not written; after a successful delete the form is cleared and
    ''' returns to Inicial.
    ''' </summary>
    Private Sub EliminarInterno()
        Dim Cancel As Boolean
        If zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7867), zClsTraducConfig.KdiAtencion,
                                  MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Exclamation,
                                  MessageBoxDefaultButton.Button2, MiTamanyo, 0, False) = Windows.Forms.DialogResult.Yes Then

            RaiseEvent cfg_AntesDeBorrarRegistro(Cancel)
            If Not Cancel Then
                bsCancelarEdicion()
                If zMto.Borrar(False, True, True) Then
                    RaiseEvent cfg_DespuesDeBorrarRegistro()
                    zMto.Limpiar()
                    ModoM = zModTipos.TipoModoMto.Inicial
                    ControlaModoInterno()
                Else
                    zInterCU.MessageBoxRENVEREL(zTraduccion.Traduc(7869) & " " & vbNewLine & zMto.CadenaExcepcion, zClsTraducConfig.KdiAtencion,
                                          MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                          MessageBoxDefaultButton.Button2, MiTamanyo, 0, False)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Has no lock or Enabled check (F3 checks the button). zMto and the cfg_Listados handlers fill
    ''' the selector; with zero entries it exits and the Using blocks dispose both objects.
    ''' </summary>
    Private Sub Listados()

        Dim tListados As New DataTable

        'Miramos cuantos listados tenemos
        Using sl As New zClsSelectorListados
            If (zMto IsNot Nothing) Then
                zMto.CargarListados(sl, Me)
            End If
            RaiseEvent cfg_Listados(sl)
            If sl.nListados = 0 Then Exit Sub

            Using smlf As New zFormLanzadorListados
                smlf.Selecciona(zTraduccion.Traduc(7871), sl)
            End Using

            zFoco.EnfocarActivo(True)

        End Using
    End Sub

    ''' <summary>
    ''' Works only on a loaded record in Seleccion. zMto asks for the destination code, where Cancel
    ''' stops the action, and DuplicarEnDisco returns an error text, empty meaning success. The form
    ''' stays on the current record either way.
    ''' </summary>
    Private Sub DuplicarRegistro()
        SyncLock ObjetoBloqueoProcesos
            If Not tsbDuplicar.Enabled Then Exit Sub
            If Not zMto.HayDatos Then Exit Sub
            If Me.ModoMantenimiento <> zModTipos.TipoModoMto.Seleccion Then Exit Sub
            Dim Cancel As Boolean
            Dim CodigoDestino As String = zMto.Duplicar_PedirCodigoDestino(Cancel)
            If Cancel Then Exit Sub
            Dim Err As String = zMto.DuplicarEnDisco(CodigoDestino)
            If Err.Length = 0 Then
                zInterCU.MessageBoxOk(zTraduccion.Traduc(4780), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
            Else
                zInterCU.MessageBoxOk(Err, MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' With ControlUsuario True (toolbar or Escape) the close is refused while the Salir button is
    ''' disabled; internal callers bypass that check. mProcesoSalir lets FormClosing close the form
    ''' even in Edicion and suppresses further header notifications.
    ''' </summary>
    Protected Sub Salir(Optional ByVal ControlUsuario As Boolean = False)
        SyncLock ObjetoBloqueoProcesos
            If ControlUsuario Then
                If Not tsbSalir.Enabled Then Exit Sub
            End If
            mProcesoSalir = True
            For Each C As Control In zFoco.ControlesClave
                If Not C Is Nothing Then C.Enabled = False 'Si no deshabilitamos no se cierra bien el form
            Next
            Me.Close()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Public entry that applies the current mode with header events blocked and then forces one
    ''' notification; CambiarPestanya is passed through to zFoco except in Edicion.
    ''' </summary>
    Public Sub ControlaModo(Optional ByVal CambiarPestanya As Boolean = True)
        zMto.BloquearEventoCambioCabecera = True
        ControlaModoInterno(CambiarPestanya)
        zMto.BloquearEventoCambioCabecera = False
        If Not mProcesoSalir Then
            zMto.ForzarLanzamientoCambioCabecera()
        End If

    End Sub

    ''' <summary>
    ''' Applies ModoM to the screen. It first reconciles the mode with the loaded data, then per
    ''' mode prepares zMto, switches zFoco's edit mode, raises the mode event and finally updates
    ''' the toolbar. The re-entrancy guard makes nested calls from event handlers no-ops.
    ''' </summary>
    Private Sub ControlaModoInterno(Optional ByVal CambiarPestanya As Boolean = True)
        If zMto Is Nothing OrElse BloqueoControlaModo Then Exit Sub

        BloqueoControlaModo = True

        'Bug zMto.HayDatos considera que hay algún elemento sabiendo que no hay nada!!!
        If ModoM = zModTipos.TipoModoMto.Seleccion AndAlso Not zMto.HayDatos Then ModoM = zModTipos.TipoModoMto.Inicial
        ' Seleccion without data falls back to Inicial, and Inicial with data moves to Seleccion;
        ' after a delete and Limpiar, for example, no data is loaded, so the form stays Inicial.
        If ModoM = zModTipos.TipoModoMto.Inicial AndAlso zMto.HayDatos Then ModoM = zModTipos.TipoModoMto.Seleccion

        Select Case ModoM
            Case zModTipos.TipoModoMto.Inicial
                ' In Inicial a virtual new record is prepared, seeded with the typed key when it
                ' is complete, so the code the user entered is not lost.
                Dim Codigos() As Object = ValoresClaveCorrectos()
                If Codigos Is Nothing Then
                    zMto.NuevoVirtual()
                Else
                    zMto.NuevoVirtual(Codigos)              'Hacemos el proceso de Nuevo para que coja el código de Get ASIGNACODIGO
                End If

                'Miramos la pestaña en qué módulo estamos y lo ponemos a Insert 
                zFoco.AsignarModoEdicion(ModoM, CambiarPestanya)
                RaiseEvent cfg_EntrarModo1_Inicial()

            Case zModTipos.TipoModoMto.Seleccion
                'Miramos la pestaña en qué módulo estamos y lo ponemos a Select
                zFoco.AsignarModoEdicion(ModoM, CambiarPestanya)
                RaiseEvent cfg_EntrarModo2_Seleccion()

            ' zMto.AntesDeEditar may inhibit editing; then the record is unlocked and the form
            ' falls back to Seleccion. Edicion always switches tabs, whatever CambiarPestanya
            ' says.
            Case zModTipos.TipoModoMto.Edicion
                Dim FInhibir As Boolean
                zMto.AntesDeEditar(zMto.ProcesoEnDisco, FInhibir)
                If Not FInhibir Then
                    zFoco.AsignarModoEdicion(ModoM, True)
                    RaiseEvent cfg_EntrarModo3_Edicion()
                Else
                    zMto.Desbloquear(True)
                    ModoM = zModTipos.TipoModoMto.Seleccion
                    'Miramos la pestaña en qué módulo estamos y lo ponemos a Select
                    zFoco.AsignarModoEdicion(ModoM, CambiarPestanya)
                    RaiseEvent cfg_EntrarModo2_Seleccion()

                End If
        End Select

        ' The toolbar follows the final mode, including any fallback chosen above.
        ControlarBotonera(ModoM)


        BloqueoControlaModo = False


    End Sub

    ''' <summary>
    ''' Returns zFoco's key values unchanged unless a part is empty or a non-string whose text is
    ''' "0", in which case it returns Nothing. For example, {"A", 3} is returned, {"A", 0} gives
    ''' Nothing, and {"0"} is returned because it is a string. An empty key array is returned as an
    ''' empty array.
    ''' </summary>
    Private Function ValoresClaveCorrectos() As Object()

        Dim CodigoClave() As Object = zFoco.ValoresClave()

        'Comprobar que los códigos que nos dan no estan vacíos (Hay Errores en la Clave Primaria)
        For Each o As Object In CodigoClave
            Dim CodigoStr As String = zClsString.StringDeObjeto(o)
            If CodigoStr = "" OrElse (Not TypeOf o Is String AndAlso CodigoStr = "0") Then
                Return Nothing
            End If
        Next

        Return CodigoClave
    End Function

    ''' <summary>
    ''' Si usas los Dr editando cuando se mete el binding no le da la gana de grabarlo el tío
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub bsFinalizarEdicion()
        ' Validates the focused control, then commits the header source and each line source, with
        ' DoEvents so bound controls catch up. The first exception stops the loop and its message
        ' is kept for ComprobarMantenimiento.
        Validate(False)
        System.Windows.Forms.Application.DoEvents()
        bsErrorFinalizarEdicion = ""
        Try
            If Not bsLin(0) Is Nothing Then bsLin(0).EndEdit()
            For I = 1 To UBound(bsLin)
                If Not bsLin(I) Is Nothing Then
                    bsLin(I).EndEdit()
                    System.Windows.Forms.Application.DoEvents()
                End If
            Next
        Catch ex As Exception
            'Error edit finalizado
            bsErrorFinalizarEdicion = ex.Message
        End Try
    End Sub

    'Operación contraria a la anterior       22/06/2010
    Private Sub bsCancelarEdicion()
        ' Drops pending edits on every source, the header included. An exception is swallowed and
        ' the remaining sources are skipped.
        Try
            For I = 0 To UBound(bsLin)
                If Not bsLin(I) Is Nothing Then
                    bsLin(I).CancelEdit()
                    System.Windows.Forms.Application.DoEvents()
                End If
            Next
        Catch ex As Exception
            'Error edit finalizado
        End Try
    End Sub

    'True si hay alguna línea en edición
    Private Function bsLineasEnEdicion() As Boolean
        ' A line source holding more items than zMto.Lin(I) has rows means an added row not yet
        ' committed; the indexes of bsLin and zMto.Lin must line up for this comparison.
        For I = 1 To UBound(bsLin)
            If Not bsLin(I) Is Nothing Then
                If bsLin(I).Count > zMto.Lin(I).Rows.Count Then Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    '''  Traducimos y preparamos el form
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub TraducirFormulario()
        ' Called during the first load before cfg_ActivarTabla. The navigation buttons get both
        ' text and tooltip, the others only tooltips, each capitalised by PrimeraEnMayusculas;
        ' derived forms can override it to translate their own controls.
        tsbPrimero.Text = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7820))
        tsbAnterior.Text = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7827))
        tsbSiguiente.Text = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7832))
        tsbUltimo.Text = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7835))

        tsbAyuda.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7888))
        tsbEliminar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7889))
        tsbListados.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7890))
        tsbEditar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7892))
        tsbGrabar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7893))
        tsbCancelar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7894))
        tsbNuevo.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7895))
        tsbSiguienteCodigo.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7896))
        tsbTecladoTactil.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7897))
        tsbBuscar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7898))
        tsbDuplicar.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7899))
        tsbPrimero.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7901))
        tsbAnterior.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7902))
        tsbSiguiente.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7903))
        tsbUltimo.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7904))
        tsbSalir.ToolTipText = zClsString.PrimeraEnMayusculas(zTraduccion.Traduc(7906))
    End Sub

#Region "Código generado automáticamente por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Makes sure the first-load setup runs only once per instance.
    ''' </summary>
    Private LoadPorPrimeraVez As Boolean = True

    ''' <summary>
    ''' Layout is suspended and the form scaled before the base Load runs, so the Load handlers and
    ''' the first-load setup work with LayoutSuspendido True; that is also why zFoco_CambioCabecera
    ''' ignores header changes during loading.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LayoutSuspender()            'Sin esto no escalan bien los controles
        ClsAutoScale.escalaForm(Me)  'Sobre todo los de los UserControl
        If Not DesignMode Then
            Icon = zClsAplicacion.IconoDeLaAplicacion
        End If
        MyBase.OnLoad(e)
        zControlEvento_Load()
        LayoutReanudar()
    End Sub

    ''' <summary>
    ''' With AutoCierre the base Shown and all parameter handling are skipped. Otherwise the exit
    ''' flag is reset, the Shown logic runs, and only then is the keyboard enabled.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        'Agrego este if para el caso de que no quiera que aparezca ya que estoy leyendo el registro
        If AutoCierre Then
            mProcesoSalir = True
            Close()
            Exit Sub
        End If
        mProcesoSalir = False
        MyBase.OnShown(e)
        zControlEvento_Shown()                          'Asignamos los parámetros
        mOnShownFinalizado = True
    End Sub

    ''' <summary>
    ''' If the window's handle lands on a secondary screen, it is centred on the primary screen's
    ''' working area: with a 1920x1040 area and an 800x600 form, Left is 560 and Top is 220 (integer
    ''' division). Any exception is ignored.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        MyBase.OnHandleCreated(e)
        Try
            If Not Screen.FromHandle(Handle).Primary Then
                Dim Left As Integer = (Screen.PrimaryScreen.WorkingArea.Width - Width) \ 2
                Dim Top As Integer = (Screen.PrimaryScreen.WorkingArea.Height - Height) \ 2
                Me.Left = Left
                Me.Top = Top
                Me.StartPosition = FormStartPosition.Manual
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Modificaciones para la Navegación 13/02/2013"

    ''' <summary>
    ''' Suspende el binding de os binding sources del maestro para poder hacer movimientos y reenlaces
    ''' sin que haga cambios de cabecera, necesario en el enlasamiento con lineas u otros maestros
    ''' para evitar que nos salte lios al hacer movimiento
    ''' </summary>
    Public Sub BindingSuspender(Optional ByVal SuspenderLayout As Boolean = False)
        ' Only the first non-Nothing source in bsLin is suspended, normally the header source in
        ' slot 0; the line sources keep binding.
        If SuspenderLayout Then LayoutSuspender()
        For Each bs As BindingSource In bsLin   '5/02/2013 Le quitamos el Suspend al Resto
            If Not bs Is Nothing Then
                bs.SuspendBinding()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reanuda el binding de los binding sours del maestro
    ''' </summary>
    Public Sub BindingReanudar(Optional ByVal ReanudarLayout As Boolean = False)
        ' Mirrors BindingSuspender: resumes only the first non-Nothing source and then optionally
        ' the layout.
        Dim Bs As BindingSource
        For Each bs In bsLin
            If Not bs Is Nothing Then
                bs.ResumeBinding()
                Exit For
            End If
        Next
        If ReanudarLayout Then LayoutReanudar()
    End Sub

    ''' <summary>
    ''' Read by zFoco_CambioCabecera to ignore header changes while the layout is suspended.
    ''' </summary>
    Private LayoutSuspendido As Boolean = False

    ''' <summary>
    ''' Previo a la carga del formularios hacemos uso del suspenderlayout para optimizar al máximo 
    ''' el refresco. Al movernos por el registro no provoca redibujado
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub LayoutSuspender()
        ' The flag is set before the base suspension, so header events arriving during it are
        ' already ignored.
        LayoutSuspendido = True
        MyBase.SuspendLayout()
    End Sub


    ''' <summary>
    ''' Operación contraria al suspend layout
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub LayoutReanudar()
        ' The layout is resumed with a forced layout pass before the flag clears, so header events
        ' raised by that pass are still ignored.
        MyBase.ResumeLayout(True)
        LayoutSuspendido = False
    End Sub
#End Region

    ''' <summary>
    '''  Comprueba que el maestro detalle y líneas no tenga errores
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ComprobarMantenimiento(Optional ByVal VerErrores As Boolean = True) As Boolean
        ' Validates the active control, then commits the binding edits; a commit error stops the
        ' check. After that it validates the whole maintenance and paints the errors, so any
        ' message means False. VerErrores False only hides the dialogs; the result is the same.
        zFoco.ValidarControl(Nothing, True)                 'Comprobar que controles no han pasado por el Click
        bsFinalizarEdicion()                                'Si usas los Dr editando cuando se mete el binding no le da la gana de grabarlo el tío
        If bsErrorFinalizarEdicion <> "" Then
            If VerErrores Then zInterCU.MessageBoxRENVEREL(bsErrorFinalizarEdicion, zClsTraducConfig.KdiAtencion,
                                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                      MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            Return False
        End If
        zFoco.ValidarMantenimiento()                        'Comprobar líneas si no pulsan sobre el binding
        Dim Mens As String = zVerErroresDeValidacion()
        If Mens <> "" Then
            If VerErrores Then
                Mens = zTraduccion.Traduc(7910) & " " & vbNewLine & Mens
                zInterCU.MessageBoxRENVEREL(Mens, zClsTraducConfig.KdiAtencion,
                                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                      MessageBoxDefaultButton.Button1, MiTamanyo, 0, False)
            End If
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    '''  Se usa para reasignar los filtros cuando cambiamos un foreign key
    ''' </summary>
    ''' <param name="C"></param>
    ''' <remarks></remarks>
    Public Sub ReasignarFiltrosEdicion(ByVal C As Control)
        ' Passes the control to zFoco, which reassigns the edit filters that depend on it.
        zFoco.ReasignarFiltrosEdicion(C)
    End Sub

    ''' <summary>
    ''' True No muestra el icono del formulario centrado y teniendo en cuenta los
    ''' monitores
    ''' </summary>
    ''' <returns></returns>
    Public Overloads Property ShowInTaskBar() As Boolean
        Get
            ' Always reads True and ignores assignments, hiding the base form property of the same
            ' name for callers using this type.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Both toolbar actions hand off to the shared menu options class without touching this form's
    ''' state.
    ''' </summary>
    Private Sub EnlazarConOtroForm()
        zClsOpcionesMenuGeneral.EnlazarConOtroFormLibre()
    End Sub

    Private Sub AbrirNuevoForm()
        zClsOpcionesMenuGeneral.AbrirNuevoFormLibre()
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean = False

    ''' <summary>
    ''' Disposes the focus helper, the keyboard form, the binding sources and zMto, and clears the
    ''' cached key. Any exception stops the rest silently, so a failure part-way leaves later
    ''' resources untouched.
    ''' </summary>
    Private Sub zLiberarRecursos()
        Try

            If Not zFoco Is Nothing Then
                zFoco.Dispose()
                zFoco = Nothing
            End If
            If Not FtecladoTactil Is Nothing Then
                FtecladoTactil.Dispose()
                FtecladoTactil = Nothing
            End If
            If Not UltimosValoresClaveLeidos Is Nothing Then
                For I = 0 To UltimosValoresClaveLeidos.GetUpperBound(0)
                    UltimosValoresClaveLeidos(I) = Nothing
                Next
                UltimosValoresClaveLeidos = Nothing
            End If
            If Not bsLin Is Nothing Then
                For I = 0 To bsLin.GetUpperBound(0)
                    If Not bsLin(I) Is Nothing Then
                        bsLin(I).Dispose()
                        bsLin(I) = Nothing
                    End If
                Next
                bsLin = Nothing
            End If
            If Not zMto Is Nothing Then
                zMto.Dispose()
                zMto = Nothing
            End If

            Cfg = Nothing
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Eventos que tiramos para que los BusinessObject nos actualicen las traducciones"
    ''' <summary>
    ''' Only forwards to the base, so the BackColorChanged event still reaches its subscribers.
    ''' </summary>
    Protected Overrides Sub OnBackColorChanged(e As EventArgs)
        MyBase.OnBackColorChanged(e)
    End Sub
#End Region


End Class
