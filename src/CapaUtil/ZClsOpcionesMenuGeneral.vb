' Runs the program's main menu as shared state: a menu tree and main form stored by Inicializar, a
' list of open non-modal forms, and per-level counters of running commands. SeleccionarComando
' finds a node by command string through a depth-first search. It checks the node's own access
' control and its level counter, then dispatches on Tipo. String commands ask the host for a form
' through the EjecutarComando event, modal forms are shown and disposed, free forms are registered
' until their FormClosed fires, and submenus go to a custom handler or FormSubmenu. Inicializar
' must run before any command is selected, since selection reads the root, main form, counters and
' lock it sets.
Imports CapaUtil.zClsOpcionMenu
Imports Traducs.Traducs

Public Class zClsOpcionesMenuGeneral
    Implements IComprobadorAcceso

    ''' <summary>
    ''' Optional hook used by zEjecutaSubmenu; when GestorPersonalizadoSubMenu is set it replaces
    ''' the built-in FormSubmenu for every submenu node.
    ''' </summary>
    Public Interface IGestorPersonalizadoSubMenu
        Sub MostrarSubMenu(ByVal opcion As zClsOpcionMenu)
    End Interface
    ''' <summary>
    ''' Root of the menu tree; every shared search starts here, and zAddAgregaNodo gives it no path
    ''' segment.
    ''' </summary>
    Private Shared RaizMenuGeneral As zClsOpcionMenu
    ''' <summary>
    ''' Main form: its InvokeRequired tells whether a call is on the UI thread, it shows the wait
    ''' cursor, and it is the owner of modal forms.
    ''' </summary>
    Private Shared mFormMenuGeneral As Form
    ''' <summary>
    ''' Busy flag against re-entrant command selection; it is only read and written on the main
    ''' form's thread.
    ''' </summary>
    Private Shared mProcesandoSeleccionarComando As Boolean
    ''' <summary>
    ''' Count of commands currently running per Nivel; keys -10 to 10 are seeded by Inicializar and
    ''' other levels are added on first entry.
    ''' </summary>
    Private Shared mControlNiveles As Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Lock object that serialises every read and update of mControlNiveles, including the Nivel
    ''' events raised while it is held.
    ''' </summary>
    Private Shared mControlNivelesBloqueo As Object
    ''' <summary>
    ''' The default checker is an instance of this class, whose interface method raises the shared
    ''' ComprobarAccesoFormulario event.
    ''' </summary>
    Private Shared mComprobadorAcceso As IComprobadorAcceso = New zClsOpcionesMenuGeneral()

    ''' <summary>
    ''' Checker that answers False for every form, so any access test routed through it denies
    ''' entry.
    ''' </summary>
    Private Class ComprobadorAccesoNingunAcceso
        Implements IComprobadorAcceso
        Function ComprobarAccesoFormulario(ByVal Frm As System.Windows.Forms.Form) As Boolean Implements IComprobadorAcceso.ComprobarAccesoFormulario
            Return False
        End Function

    End Class

    ''' <summary>
    ''' Passing Nothing restores the default event-raising checker, so after any assignment the
    ''' field still holds a checker.
    ''' </summary>
    Public Shared WriteOnly Property ComprobadorAcceso As IComprobadorAcceso
        Set(value As IComprobadorAcceso)
            If value IsNot Nothing Then
                mComprobadorAcceso = value
            Else
                mComprobadorAcceso = New zClsOpcionesMenuGeneral()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Handlers receive b already set to True and deny access by setting it to False; with no
    ''' handler attached, access is granted.
    ''' </summary>
    Public Shared Event ComprobarAccesoFormulario(ByVal Frm As Form, ByRef b As Boolean)
    ''' <summary>
    ''' Raised each time a form is added to or removed from the list of free forms, before the new
    ''' form is shown.
    ''' </summary>
    Public Shared Event CambioEnFormLibre()
    ''' <summary>
    ''' The host builds the form for Descrip and assigns NuevoForm; if nothing assigns it, callers
    ''' see Nothing and show nothing.
    ''' </summary>
    Public Shared Event EjecutarComando(ByVal Descrip As String, ByRef NuevoForm As Form)

    Public Shared GestorPersonalizadoSubMenu As IGestorPersonalizadoSubMenu

    ''' <summary>
    ''' Calling this again replaces the counters, so every level count restarts at zero; it seeds 21
    ''' keys, from -10 to 10.
    ''' </summary>
    Public Shared Sub Inicializar(ByVal xRaizMenuGeneral As zClsOpcionMenu, ByVal xFormMenuGeneral As Form)

        RaizMenuGeneral = xRaizMenuGeneral
        mFormMenuGeneral = xFormMenuGeneral
        mControlNiveles = New Dictionary(Of Integer, Integer)
        mControlNivelesBloqueo = New Object
        For i As Integer = -10 To 10
            mControlNiveles.Add(i, 0)
        Next
    End Sub

    ''' <summary>
    ''' Controla si tenemos permiso para acceder al formulario pasado por parámetro.
    ''' Funciona para formularios libres y modales, y es reutilizable por todas las pantallas del programa, independientemente de si
    ''' son parte del menú o no.
    ''' </summary>
    ''' <param name="Frm">Formulario a controlar</param>
    ''' <param name="MostrarAviso">Si True, cuando negamos el acceso avisamos al usuario con un MessageBoxRENVEREL.
    ''' Si false, nos limitamos a devolver True/False sin más</param>
    ''' <returns>True/False si tenemos/no tenemos permiso de acceso al formulario</returns>
    Public Shared Function TengoPermisoParaEntrarAlFormulario(ByVal Frm As Form, Optional ByVal MostrarAviso As Boolean = True) As Boolean
        Dim Permiso As Boolean = True

        ' Delegates to the current checker; with the default one, the result is whatever
        ' ComprobarAccesoFormulario handlers leave, or True when none are attached.
        Permiso = mComprobadorAcceso.ComprobarAccesoFormulario(Frm)

        If MostrarAviso = True AndAlso Permiso = False Then
            zInterCU.MessageBoxRENVEREL(Traduc(4933), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                   MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio)
        End If

        Return Permiso
    End Function

    ''' <summary>
    ''' Opens a free form by type, or activates an open one of exactly that type that was registered
    ''' without an identifier. The form is built with its parameterless constructor and disposed if
    ''' access is denied. Any exception while building or showing it ends in a message naming the
    ''' type.
    ''' </summary>
    Public Shared Sub MostrarLibre(ByVal FrmType As Type, ByVal Titulo As String, ByVal CodigoConsultaDirecta As String)
        If FrmType IsNot Nothing Then
            For Each Node As NodoForm In FormsNoModales
                ' Only entries with an empty Identificador count here, so a form of the same type
                ' opened under a command identifier is not reused.
                If Node.Identificador = "" AndAlso Node.Frm.GetType() Is FrmType Then
                    zActivaForm(Node.Frm)
                    Return
                End If
            Next

            Try

                Dim NuevoForm As Form = Activator.CreateInstance(FrmType)

                If TengoPermisoParaEntrarAlFormulario(NuevoForm) = False Then
                    NuevoForm.Dispose()
                    Exit Sub
                End If

                If (TypeOf NuevoForm Is IParamEdicion) Then
                    CType(NuevoForm, IParamEdicion).ConsultarDirectamente = CodigoConsultaDirecta
                End If
                ' Registered before Show so CambioEnFormLibre handlers already see the new entry;
                ' the FormClosed handler later removes it.
                FormsNoModales.Add(New NodoForm(NuevoForm, Titulo))
                AddHandler NuevoForm.FormClosed, AddressOf zEventoFormClosed
                RaiseEvent CambioEnFormLibre()
                NuevoForm.Show()
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(7744) & " " & FrmType.Name, zMsgBox.EstiloBasico.Medio)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Takes ownership of an already built form: it is disposed when the identifier is already open
    ''' or access is denied. With ControlAcceso False the permission check is skipped. An empty
    ''' Identificador matches the first form opened by type, so that one is activated and Frm is
    ''' discarded.
    ''' </summary>
    Public Shared Sub MostrarLibre(ByVal Frm As Form, ByVal Titulo As String, ByVal Identificador As String, Optional ByVal ControlAcceso As Boolean = True)
        If Frm IsNot Nothing Then
            If MostrarLibreSiExiste(Identificador) Then
                Frm.Dispose()
                Exit Sub
            End If

            Try
                If ControlAcceso = True AndAlso TengoPermisoParaEntrarAlFormulario(Frm) = False Then
                    Frm.Dispose()
                    Exit Sub
                End If
                FormsNoModales.Add(New NodoForm(Frm, Titulo, Identificador))
                AddHandler Frm.FormClosed, AddressOf zEventoFormClosed
                RaiseEvent CambioEnFormLibre()
                Frm.Show()
            Catch ex As Exception
                zInterCU.MessageBoxOk(Traduc(7746) & " " & Frm.Name, zMsgBox.EstiloBasico.Medio)
            End Try
        End If
    End Sub
#Region " Control de Forms Libres (No Modales) "

    ''' <summary>
    ''' Si ya tenemos abierto un formulario lo mostramos y saltamos a él.
    ''' </summary>
    ''' <param name="Identificador">Identificador del formulario a mostrar o abrir</param>
    ''' <returns>True/False si ya teníamos abierto un formulario/no había ningún formulario abierto con ese identificador</returns>
    Public Shared Function MostrarLibreSiExiste(ByVal Identificador As String) As Boolean

        ' Linear scan in opening order; the first entry with an equal identifier is restored and
        ' activated.
        For Each Node As NodoForm In FormsNoModales
            If Node.Identificador = Identificador Then
                zActivaForm(Node.Frm)
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Estructura para formularios no modales:
    ''' Guardamos el formulario, su Nombre/Descripcion y el Identificador (por si es un formulario definido en un submenú,
    ''' Esto nos servirá posteriormente, por ejemplo, para cuando se asigna/quita a un grupo de usuarios un acceso a formulario,
    ''' y estamos mostrando dicho formulario en pantalla, poder hacerle un Dispose para recargarlo.
    ''' </summary>
    Public Structure NodoForm
        ''' <summary>
        ''' Form instance being tracked; zEventoFormClosed matches on this reference.
        ''' </summary>
        Public Frm As Form
        Public Titulo As String
        ''' <summary>
        ''' Empty for forms opened by type; for forms opened from a string command it holds that
        ''' command.
        ''' </summary>
        Public Identificador As String

        Public Sub New(xFrm As Form, xTitulo As String, Optional xIdentificador As String = "")
            Me.Frm = xFrm
            Me.Titulo = xTitulo
            Me.Identificador = xIdentificador
        End Sub

    End Structure

    ''' <summary>
    ''' Open free forms in the order they were registered; PuedoEjecutarModal treats the last entry
    ''' as the most recently opened.
    ''' </summary>
    Private Shared FormsNoModales As New List(Of NodoForm)

    ''' <summary>
    ''' Devuelve True/False si podemos/no podemos lanzar un Formulario Modal
    ''' Básicamente devolverá false si tenemos algún Formulario No Modal abierto
    ''' </summary>
    ''' <returns>Devuelve True/False si podemos/no podemos lanzar un Formulario Modal desde el MenuGeneral</returns>
    Public Shared Function PuedoEjecutarModal(Optional ByVal VerMensaje As Boolean = True) As Boolean
        Dim R As Boolean
        If FormsNoModales.Count > 0 Then
            R = False
        Else
            R = True
        End If
        If VerMensaje AndAlso R = False Then
            zInterCU.MessageBoxRENVEREL(Traduc(7749), zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation,
                                   MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio)
            'El nuevo Generador de Menus no tiene barra de Forms y no puede activar las ventanas
            MostrarLibreSiExiste(FormsNoModales(FormsNoModales.Count - 1).Identificador)
        End If
        Return R
    End Function

    ''' <summary>
    ''' Devuelve True si existen Formularios No Modales (Formularios Libres), o False en caso contrario.
    ''' </summary>
    ''' <returns>True/False al comprobar si existen Formularios No Modales abiertos.</returns>
    Public Shared Function HayFormsLibres() As Boolean

        If FormsNoModales.Count > 0 Then Return True
        Return False
    End Function

    Public Shared Sub EnlazarConOtroFormLibre()
        zForm_Enlace.EnlazarCon(Traduc(7752), FormsNoModales)
    End Sub

    ''' <summary>
    ''' Runs the host's EjecutarComando event synchronously and returns its form unregistered, so
    ''' the caller owns and disposes it; the result is Nothing when no handler supplies one.
    ''' </summary>
    Public Shared Function DameReferenciaANuevoFormulario(ByVal Descrip As String) As Form
        Dim R As Form = Nothing
        zEjecutarComando(Descrip, R)
        Return R
    End Function

    Public Shared Sub AbrirNuevoFormLibre()
        Dim L As New List(Of zClsOpcionMenu)
        ' After the traversal, each free option carries its menu path in Localizacion; the list is
        ' cleared once the selector returns.
        zAddAgregaNodo(RaizMenuGeneral, L, "") 'La Dirección del Root es un "sin descripción" / nada, ""
        zForm_Enlace.AbrirNuevoForm(Traduc(7755), L)
        L.Clear()
    End Sub

    ''' <summary>
    ''' zAddAgregaNodo recorre la Estructura de Menus para localizar las Opciones Libres,
    ''' y las mete en la Lista LN pasada por Parámetro (esta Lista debe existir).
    ''' 
    ''' Estos Objetos los insertará en LN encadenando la Localización tomada desde el Root del Juego de Menus.
    ''' </summary>
    Private Shared Sub zAddAgregaNodo(ByVal OpcBase As zClsOpcionMenu, ByVal LN As List(Of zClsOpcionMenu), ByVal DireccionActual As String)

        '1. Si es Opción Libre, la introducimos y salimos ya que por ahora no pueden tener hijos y queremos la Opción, no sus Hijos

        If EsOpcionLibre(OpcBase) Then
            ' Writes the path onto the shared menu node itself, so every call rewrites
            ' Localizacion on every free option.
            OpcBase.Localizacion = DireccionActual
            LN.Add(OpcBase)
            ' Free options are not descended into, and nodes that are neither free nor have
            ' SubOpciones add nothing.
            Exit Sub
        End If

        '2. Las Opciones con SubOpciones pueden tener Hijos.
        ' El primero es RaizMenuGeneral que me genera la Cadena DireccionActual (inicialmente vacía)
        ' a partir del cual se construye, pieza a pieza, la Dirección para las Opciones Hoja

        Dim D As String
        If OpcBase.SubOpciones IsNot Nothing Then
            D = DireccionActual
            If OpcBase Is RaizMenuGeneral Then
                D = ""
            Else
                ' Example: Root > Ventas > Informes gives "" at Root, "Ventas" at the first level
                ' with no separator, then "Ventas / Informes" for the leaves under Informes.
                If D <> "" Then D &= " / "
                D &= OpcBase.Descripcion
            End If
            For Each Ch In OpcBase.SubOpciones
                If Ch IsNot Nothing Then
                    zAddAgregaNodo(Ch, LN, D)
                End If
            Next
        End If

    End Sub

#End Region

#Region " Búsqueda por Comando "

    Public Shared Function BuscarPorIdentificador(ByVal sComando As String) As zClsOpcionMenu
        Return BuscarPorIdentificador(RaizMenuGeneral, sComando)
    End Function

    ''' <summary>
    ''' Depth-first, parent before children, so with duplicate commands the first one met in menu
    ''' order wins. Nothing or an empty command never matches, even a node whose Comando is empty.
    ''' </summary>
    Public Shared Function BuscarPorIdentificador(ByVal OpcBase As zClsOpcionMenu, sComando As String) As zClsOpcionMenu

        If sComando Is Nothing OrElse sComando = "" Then Return Nothing
        If OpcBase Is Nothing Then Return Nothing

        If sComando = OpcBase.Comando Then Return OpcBase

        If OpcBase.SubOpciones IsNot Nothing Then
            Dim opc As zClsOpcionMenu
            For Each Ch In OpcBase.SubOpciones
                If Ch IsNot Nothing Then
                    opc = BuscarPorIdentificador(Ch, sComando)
                    If opc IsNot Nothing Then Return opc
                End If
            Next
        End If

        Return Nothing

    End Function

#End Region

#Region " Ejecutar Formularios "

    ''' <summary>
    ''' A node counts as free when its type is FormularioLibre, or when it is a Cadena whose Comando
    ''' starts with "#" or "@". A plain string counts only with "#".
    ''' </summary>
    Public Shared Function EsOpcionLibre(ByVal Nodo As Object) As Boolean
        Dim Con As zClsOpcionMenu
        If TypeOf Nodo Is zClsOpcionMenu Then
            Con = Nodo
            If Con.Tipo = zClsOpcionMenu.TipoComando.FormularioLibre Then Return True
            If Con.Tipo = zClsOpcionMenu.TipoComando.Cadena AndAlso Con.Comando.StartsWith("#") Then Return True
            If Con.Tipo = zClsOpcionMenu.TipoComando.Cadena AndAlso Con.Comando.StartsWith("@") Then Return True
        End If
        If TypeOf Nodo Is String AndAlso CType(Nodo, String).StartsWith("#") Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Routes menu nodes to the node overload; anything else is converted with ToString and looked
    ''' up as a command.
    ''' </summary>
    Public Shared Sub SeleccionarComando(ByVal Nodo As Object,
                                         Optional ByVal PermitirReentrada As Boolean = False,
                                         Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                         Optional ByRef HeGrabado As Boolean = False,
                                         Optional ByVal CodigoEdicionDirecta As String = Nothing)
        If TypeOf Nodo Is zClsOpcionMenu Then
            SeleccionarComando(CType(Nodo, zClsOpcionMenu), PermitirReentrada, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)
        Else
            SeleccionarComando(Nodo.ToString, PermitirReentrada, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)
        End If
    End Sub

    ''' <summary>
    ''' A command not found in the tree is silently ignored.
    ''' </summary>
    Public Shared Sub SeleccionarComando(ByVal sComando As String,
                                         Optional ByVal PermitirReentrada As Boolean = False,
                                         Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                         Optional ByRef HeGrabado As Boolean = False,
                                         Optional ByVal CodigoEdicionDirecta As String = Nothing)
        Dim Nodo As zClsOpcionMenu = BuscarPorIdentificador(RaizMenuGeneral, sComando)
        If Nodo IsNot Nothing Then SeleccionarComando(Nodo, PermitirReentrada, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)
    End Sub

    ''' <summary>
    ''' Same as the string overload, but always allows reentry, so it runs even while another
    ''' selection is in progress.
    ''' </summary>
    Public Shared Sub SeleccionarComandoPassword(ByVal sComando As String,
                                                 Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                                 Optional ByRef HeGrabado As Boolean = False,
                                                 Optional ByVal CodigoEdicionDirecta As String = Nothing)
        SeleccionarComando(sComando, True, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)
    End Sub

    Public Shared Sub SeleccionarComando(ByVal Nodo As zClsOpcionMenu,
                                         Optional ByVal PermitirReentrada As Boolean = False,
                                         Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                         Optional ByRef HeGrabado As Boolean = False,
                                         Optional ByVal CodigoEdicionDirecta As String = Nothing)

        If Nodo Is Nothing Then Exit Sub

        ' Only calls on the main form's thread touch the busy flag and cursor; calls from other
        ' threads skip the reentrancy guard entirely.
        Dim EsMiThread As Boolean = (Not mFormMenuGeneral.InvokeRequired)
        ' Read before the flag is set, so a nested reentrant call knows an outer call owns the
        ' flag and cursor.
        Dim EstabaProcesando As Boolean = mProcesandoSeleccionarComando

        If EsMiThread Then
            ' A second selection arriving while one is still running is dropped unless the caller
            ' allows reentry.
            If mProcesandoSeleccionarComando = True AndAlso PermitirReentrada = False Then Exit Sub
            mProcesandoSeleccionarComando = True
            mFormMenuGeneral.Cursor = Cursors.WaitCursor
        End If

        Try
        Dim EjecComando As Boolean = True

        If Nodo.ControlAcceso IsNot Nothing Then

            ' Node-level access decides before level control, so denied nodes never touch the
            ' counters and show no message here.
            EjecComando = Nodo.ControlAcceso.AccesoConcedido

        End If

        ' The counter is only left incremented when entry succeeds, so the matching
        ' ControlNivelesSalir below runs exactly once per successful entry.
        If EjecComando AndAlso ControlNivelesEntrar(Nodo) = False Then EjecComando = False

        If EjecComando Then

            Try
            ' A Tipo outside these four cases runs nothing, but the counter is still released by
            ' the Finally.
            Select Case Nodo.Tipo

                Case zClsOpcionMenu.TipoComando.Cadena

                    zEjecutarString(Nodo, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)

                Case zClsOpcionMenu.TipoComando.FormularioModal

                    zEjecutaFormularioModal(Nodo, CodigoConsultaDirecta, HeGrabado, CodigoEdicionDirecta)

                Case zClsOpcionMenu.TipoComando.FormularioLibre

                    zEjecutaFormularioLibre(Nodo, CodigoConsultaDirecta)

                Case zClsOpcionMenu.TipoComando.SubMenu

                    zEjecutaSubmenu(Nodo)

            End Select
            Finally

            ' Released in Finally so the level count drops even when the executed form throws.
            ControlNivelesSalir(Nodo)
            End Try

        End If

        Finally
        ' Example: an outer call sets the flag, then a reentrant inner call finds EstabaProcesando
        ' True and leaves the flag and wait cursor for the outer call to reset.
        If EsMiThread AndAlso Not EstabaProcesando Then
            mFormMenuGeneral.Cursor = Cursors.Default
            mProcesandoSeleccionarComando = False
        End If
        End Try

    End Sub


    Public Shared Function ConsultarPermisoAccesoComando(ByVal sComando As String) As Boolean
        Return ConsultarPermisoAccesoComando(BuscarPorIdentificador(RaizMenuGeneral, sComando))
    End Function

    ''' <summary>
    ''' Checks only the node's own ControlAcceso, not level counts or the form checker. An unknown
    ''' command gives False, and a node without ControlAcceso gives True.
    ''' </summary>
    Public Shared Function ConsultarPermisoAccesoComando(ByVal Nodo As zClsOpcionMenu) As Boolean

        If Nodo Is Nothing Then Return False

        Dim EjecComando As Boolean = True
        If Nodo.ControlAcceso IsNot Nothing Then
            EjecComando = Nodo.ControlAcceso.AccesoConcedido
        End If

        Return EjecComando
    End Function

    Private Shared Sub zEjecutarString(ByVal OpcMenu As zClsOpcionMenu,
                                       Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                       Optional ByRef HeGrabado As Boolean = False,
                                       Optional ByVal CodigoEdicionDirecta As String = Nothing)
        Dim NuevoForm As Form = Nothing

        If OpcMenu IsNot Nothing AndAlso OpcMenu.Comando <> "" Then
            Dim AbrirModal As Boolean
            ' A "#" prefix opens a free form keyed by the full command; any other command, "@"
            ' ones included, takes the modal path.
            If OpcMenu.Comando.StartsWith("#") Then AbrirModal = False Else AbrirModal = True
            If AbrirModal Then

                ' Modal commands run only while no free form is open; otherwise PuedoEjecutarModal
                ' warns and nothing is built.
                If PuedoEjecutarModal() = True Then

                    zEjecutarComando(OpcMenu.Comando, NuevoForm)

                    If NuevoForm IsNot Nothing Then
                        Dim Padre As Form
                        ' From another thread no owner is passed, since the main form can only be
                        ' used on its own thread.
                        If Not mFormMenuGeneral.InvokeRequired Then Padre = mFormMenuGeneral Else Padre = Nothing

                        If TypeOf NuevoForm Is IParamEdicion Then
                            CType(NuevoForm, IParamEdicion).EditarDirectamente = CodigoEdicionDirecta
                            CType(NuevoForm, IParamEdicion).ConsultarDirectamente = CodigoConsultaDirecta
                            CType(NuevoForm, IParamEdicion).LanzarFormulario(Padre)
                            ' Read after LanzarFormulario returns, so the caller learns whether
                            ' the form saved anything.
                            HeGrabado = CType(NuevoForm, IParamEdicion).HeGrabado
                        Else
                            zForm.Mostrar(NuevoForm, True, Padre)
                        End If

                        ' This path owns the host-built form and disposes it after display.
                        NuevoForm.Dispose()
                        NuevoForm = Nothing
                    End If
                End If
            Else
                ' Checked before raising EjecutarComando, so the host is not asked to build a
                ' duplicate of an open form.
                If Not MostrarLibreSiExiste(OpcMenu.Comando) Then
                    zEjecutarComando(OpcMenu.Comando, NuevoForm)

                    ' Stored with the command as Identificador, so the next selection of the same
                    ' command finds and activates it.
                    If NuevoForm IsNot Nothing Then MostrarLibre(NuevoForm, OpcMenu.Descripcion, OpcMenu.Comando)
                End If
            End If
        End If
    End Sub

    Private Shared Sub zEjecutaFormularioModal(ByVal OpcMenu As zClsOpcionMenu,
                                               Optional ByVal CodigoConsultaDirecta As String = Nothing,
                                               Optional ByRef HeGrabado As Boolean = False,
                                               Optional ByVal CodigoEdicionDirecta As String = Nothing)
        ' ObjetoAsociado holds the form's type and is built with its parameterless constructor;
        ' Using disposes the form once display returns. The owner is always the main form,
        ' whatever thread this runs on.
        Using NuevoForm As Form = Activator.CreateInstance(OpcMenu.ObjetoAsociado)
            'Lanzamos NuevoForm, ya sea por un Param&OpciónDeformulario o bien por un formulario independiente de ConceptosX.
            If (TypeOf NuevoForm Is IParamEdicion) Then
                CType(NuevoForm, IParamEdicion).EditarDirectamente = CodigoEdicionDirecta
                CType(NuevoForm, IParamEdicion).ConsultarDirectamente = CodigoConsultaDirecta
                CType(NuevoForm, IParamEdicion).LanzarFormulario(mFormMenuGeneral)
                HeGrabado = CType(NuevoForm, IParamEdicion).HeGrabado
            Else
                zForm.Mostrar(NuevoForm, True, mFormMenuGeneral)
            End If

        End Using
    End Sub

    Private Shared Sub zEjecutaFormularioLibre(ByVal OpcMenu As zClsOpcionMenu,
                                               ByVal CodigoConsultaDirecta As String)
        ' Passes the node's associated type, so reuse of an open form is decided by type and the
        ' option's description becomes the title.
        MostrarLibre(OpcMenu.ObjetoAsociado, OpcMenu.Descripcion, CodigoConsultaDirecta)
    End Sub

    ''' <summary>
    ''' The custom handler takes priority; otherwise the node is handed to FormSubmenu.Selecciona,
    ''' and the form is disposed when that call returns.
    ''' </summary>
    Private Shared Sub zEjecutaSubmenu(ByVal OpcMenu As zClsOpcionMenu)
        If GestorPersonalizadoSubMenu IsNot Nothing Then
            GestorPersonalizadoSubMenu.MostrarSubMenu(OpcMenu)
        Else
            Using FrmS As New FormSubmenu()
                FrmS.Selecciona(OpcMenu)
            End Using
        End If
    End Sub

    Private Shared Sub zEjecutarComando(ByVal Descrip As String, ByRef NuevoForm As Form)
        ' NuevoForm is ByRef so the form a handler assigns reaches the caller.
        RaiseEvent EjecutarComando(Descrip, NuevoForm)
    End Sub

    ''' <summary>
    ''' Disposes the closed form, drops its entry and notifies listeners.
    ''' </summary>
    Private Shared Sub zEventoFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

        For Each NF As NodoForm In FormsNoModales
            If NF.Frm Is sender Then
                NF.Frm.Dispose()
                FormsNoModales.Remove(NF)
                RaiseEvent CambioEnFormLibre()
                ' Leaving right after Remove is required, because changing a List while For Each
                ' enumerates it makes the next step throw.
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' Restores a minimized window, re-enables its input and activates it.
    ''' </summary>
    Private Shared Sub zActivaForm(ByVal Frm As Form)
        If Frm.WindowState = FormWindowState.Minimized Then Frm.WindowState = FormWindowState.Normal
        zActivarEntradaTecladoYMouse(Frm)
        Frm.Activate()
    End Sub

    ''' <summary>
    ''' Win32 EnableWindow from user32; a nonzero fEnable enables mouse and keyboard input to the
    ''' window.
    ''' </summary>
    Public Declare Function EnableWindow Lib "user32" (ByVal hwnd As IntPtr,
                                                       ByVal fEnable As Integer) As Integer

    Private Shared Sub zActivarEntradaTecladoYMouse(ByRef frm As Form)
        Try
            ' Any exception, for example from reading Handle, is swallowed so activation still
            ' proceeds.
            EnableWindow(frm.Handle, 1)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Control de Niveles "

    ''' <summary>
    ''' Example: Nivel 3 at 0 is raised to 1 before NivelEntrar fires, so handlers see the count
    ''' including this command. If a handler sets CadenaError, the count goes back to 0 and the text
    ''' is shown as an error.
    ''' </summary>
    Private Shared Function ControlNivelesEntrar(ByVal Nodo As zClsOpcionMenu) As Boolean

        Dim CadenaError As String = ""

        If Nodo.Tipo = zClsOpcionMenu.TipoComando.SubMenu Then

            'Los submenús no tienen control de niveles.
            Return True

        Else

            ' NivelEntrar handlers run inside this lock and receive the same dictionary instance,
            ' not a copy.
            SyncLock mControlNivelesBloqueo
                If mControlNiveles.ContainsKey(Nodo.Nivel) Then
                    mControlNiveles(Nodo.Nivel) += 1
                Else
                    mControlNiveles.Add(Nodo.Nivel, 1)
                End If

                RaiseEvent NivelEntrar(Nodo.Nivel, Nodo, mControlNiveles,
                                       CadenaError)

                If CadenaError <> "" Then mControlNiveles(Nodo.Nivel) -= 1
            End SyncLock

            ' The message is shown after the lock is released.
            If CadenaError <> "" Then
                zInterCU.MessageBoxOk(CadenaError, MessageBoxIcon.Error)
                Return False
            Else
                Return True
            End If
        End If

    End Function

    Private Shared Sub ControlNivelesSalir(ByVal Nodo As zClsOpcionMenu)

        If Nodo.Tipo = zClsOpcionMenu.TipoComando.SubMenu Then

            'Los submenús no tienen control de niveles.
            Exit Sub

        End If

        SyncLock mControlNivelesBloqueo
            If mControlNiveles.ContainsKey(Nodo.Nivel) Then
                mControlNiveles(Nodo.Nivel) -= 1
                ' Clamped at zero so counts stay non-negative, for example when Inicializar reset
                ' them while a command was still running.
                If mControlNiveles(Nodo.Nivel) < 0 Then mControlNiveles(Nodo.Nivel) = 0

                ' Raised only for levels present in the dictionary, after the decrement, while
                ' still holding the lock.
                RaiseEvent NivelSalir(Nodo.Nivel, Nodo, mControlNiveles)
            End If
        End SyncLock

    End Sub



    ''' <summary>
    ''' Handlers veto entry by leaving a non-empty CadenaError, which rolls back the increment and
    ''' is shown to the user.
    ''' </summary>
    Public Shared Event NivelEntrar(ByVal Nivel As Integer, ByVal Nodo As zClsOpcionMenu, ByVal ControlNiveles As Dictionary(Of Integer, Integer), ByRef CadenaError As String)
    Public Shared Event NivelSalir(ByVal Nivel As Integer, ByVal Nodo As zClsOpcionMenu, ByVal ControlNiveles As Dictionary(Of Integer, Integer))

    Public Interface IComprobadorAcceso
        Function ComprobarAccesoFormulario(ByVal Frm As System.Windows.Forms.Form) As Boolean
    End Interface

    ''' <summary>
    ''' Starts at True and returns what ComprobarAccesoFormulario handlers leave; because the event
    ''' is shared, every instance raises the same event.
    ''' </summary>
    Private Function zClsOpcionesMenuGeneral_IComprobadorAcceso_ComprobarAccesoFormulario(ByVal Frm As Form) As Boolean Implements IComprobadorAcceso.ComprobarAccesoFormulario

        Dim bAcceso As Boolean = True
        RaiseEvent ComprobarAccesoFormulario(Frm, bAcceso)
        Return bAcceso

    End Function

#End Region


End Class
