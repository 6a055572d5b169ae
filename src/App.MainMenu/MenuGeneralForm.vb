Imports CapaUtil

''' <summary>
''' The point of sale's general menu, on CapaUtil's menu machinery. Each option is a zClsOpcionMenu whose
''' ObjetoAsociado is the screen it opens (Tipo FormularioModal) or, for the exit, a command
''' (Tipo Cadena). The program's own menu form places the options in the three menus through
''' ApplyMenuOptions: the first is the window's button panel, the second its side menu, the third
''' the whole menu, which zClsOpcionesMenuGeneral searches for commands and which the logo opens.
''' </summary>
Partial Public Class MenuGeneralForm

    Private Const ComandoSalir As String = "SALIR"

    Protected ReadOnly MenuOption1 As zClsOpcionMenu = Opcion("TPV", GetType(NetworkStateForm))
    Protected ReadOnly MenuOption2 As zClsOpcionMenu = Opcion("Caja", GetType(CashDrawerForm))
    Protected ReadOnly MenuOption3 As zClsOpcionMenu = Opcion("Listados", GetType(ReportListForm))
    Protected ReadOnly MenuOption4 As zClsOpcionMenu = Opcion("Artículos", GetType(FormsBasicos.ArticleForm3))
    Protected ReadOnly MenuOption5 As zClsOpcionMenu = Opcion("Clientes", GetType(FormsBasicos.CustomerForm))
    Protected ReadOnly MenuOption6 As zClsOpcionMenu = Opcion("Empleados", GetType(FormsBasicos.WaiterEditForm))
    Protected ReadOnly MenuOption7 As zClsOpcionMenu = Opcion("Configuración", GetType(FormsBasicos.TerminalConfigForm))
    Protected ReadOnly MenuOption8 As zClsOpcionMenu = Opcion("Utilidades", GetType(UtilitiesForm))
    Protected ReadOnly MenuOption9 As zClsOpcionMenu = Opcion("Comunicaciones", GetType(CapaDatosProcesos.CommunicationsForm))
    Protected ReadOnly MenuOption10 As zClsOpcionMenu = Opcion("Copias de seguridad", GetType(BackupForm))
    Protected ReadOnly MenuOption11 As New zClsOpcionMenu("Salir", ComandoSalir)
    Protected ReadOnly HeaderOption As zClsOpcionMenu = Opcion("Información", GetType(FormInfoModulosRenovables))
    ''' <summary>
    ''' The mode options: the tables of a hospitality licence, the appointments of a hairdresser's.
    ''' </summary>
    Protected ReadOnly FirstModeOption As zClsOpcionMenu = Opcion("Mesas", GetType(TableMapForm))
    Protected ReadOnly SecondModeOption As zClsOpcionMenu = Opcion("Citas", GetType(PlanningForm))

    Private ReadOnly PrimerMenu As New zClsOpcionMenu("", Nothing)
    Private ReadOnly SegundoMenu As New zClsOpcionMenu("", Nothing)
    Private ReadOnly MenuCompleto As New zClsOpcionSubMenu("Menú general")

    Private Shared Function Opcion(ByVal Descripcion As String, ByVal Pantalla As Type) As zClsOpcionMenu
        Dim Opc As New zClsOpcionMenu(Descripcion, "", "", True, zClsOpcionMenu.TipoComando.FormularioModal)
        Opc.ObjetoAsociado = Pantalla
        Return Opc
    End Function

    ''' <summary>
    ''' Places the options in the three menus; the program's menu form decides which and in what order.
    ''' </summary>
    Protected Overridable Sub ApplyMenuOptions(ByVal firstMenu As zClsOpcionMenu, ByVal secondMenu As zClsOpcionMenu, ByVal thirdMenu As zClsOpcionMenu)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        TitleLabel.Text = String.Format("{0} {1}", MenuCompleto.Descripcion.ToUpper, zClsAplicacion.CadenaVersion)
        ApplyMenuOptions(PrimerMenu, SegundoMenu, MenuCompleto)
        zClsOpcionesMenuGeneral.Inicializar(MenuCompleto, Me)
        AddHandler zClsOpcionesMenuGeneral.EjecutarComando, AddressOf EjecutarComando

        For Each Opc As zClsOpcionMenu In PrimerMenu.SubOpciones
            Dim Boton As New CapaRecursos.BotonGris
            Boton.Text = Opc.Descripcion
            Boton.Size = New Size(300, 50)
            Boton.Tag = Opc
            Boton.Enabled = Opc.Habilitada
            AddHandler Boton.Click, AddressOf Opcion_Click
            OptionsPanel.Controls.Add(Boton)
        Next
        For Each Opc As zClsOpcionMenu In SegundoMenu.SubOpciones
            Dim Item As New ToolStripMenuItem(Opc.Descripcion)
            Item.Tag = Opc
            Item.Enabled = Opc.Habilitada
            AddHandler Item.Click, AddressOf Opcion_Click
            SideMenu.Items.Add(Item)
        Next
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        RemoveHandler zClsOpcionesMenuGeneral.EjecutarComando, AddressOf EjecutarComando
        MyBase.OnFormClosed(e)
    End Sub

    Private Sub Opcion_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim Opc As zClsOpcionMenu = If(TypeOf sender Is ToolStripItem, CType(sender, ToolStripItem).Tag, CType(sender, Control).Tag)
        zClsOpcionesMenuGeneral.SeleccionarComando(Opc)
    End Sub

    ''' <summary>
    ''' The logo opens the whole menu in CapaUtil's submenu screen.
    ''' </summary>
    Private Sub LogoPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LogoPicture.Click
        zClsOpcionesMenuGeneral.SeleccionarComando(MenuCompleto)
    End Sub

    ''' <summary>
    ''' The commands of the menu's Cadena options: the exit closes the program's main window once the
    ''' command is done.
    ''' </summary>
    Private Sub EjecutarComando(ByVal Descrip As String, ByRef NuevoForm As Form)
        If Descrip = ComandoSalir Then BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub

End Class
