' Lets the user choose offline terminals from a grid and the data groups to send to them, then
' starts the transfer through NuevaCAPAEnviarDatosATerminalOffLine. On load the form creates its
' log preview and shows only the tabs that match the system's sector flags. It then checks a
' default set of entries in each checked list and fills the terminal table. Each list has All and
' None buttons, and several None buttons re-check fixed positions unless utilidades.tipoentorno is
' 2. Send needs at least one selected grid row, hides the selection panels while the transfer runs
' and shows them again afterwards. Captions are written by index in ApplyTranslations, so the list
' positions there must match the indices used by the handlers below.
Imports CapaUtil
Imports CapaUtil.ConstantesCAPA
Imports CapaUtil.Utilidades
Imports CapaDatos.GestorDatos
Imports CapaDatos_Gestion.GestorDatosGestion
Imports VistasUtilidades.ComunicacionesCAT
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.CellClickAction
Imports CapaDatos.UtilAcceso
Imports CapaUtil.UtilidadesFicheros
Imports System.Security.Principal
Imports Traducs.Traducs

Public Class OfflineTerminalSendForm
    ''' <summary>
    ''' Log preview object created in the Load handler. Send clears it before each transfer and the
    ''' log button displays it, so both rely on Load having run first.
    ''' </summary>
    Dim logcreado As ILog
    Dim esfecha As Boolean
    Dim Modificados_Hoy As Integer()
    Dim Numeros_Modificados_Hoy As Decimal()

#Region " /* RECURSOS DE TRADUCCIONES */"
    ''' <summary>
    ''' Sets every caption from Traduc text numbers. Each list entry is replaced by position, so a
    ''' list must already hold at least that many items, or the assignment throws. The order set
    ''' here is also what the hard-coded indices in the Load defaults and the None handlers refer
    ''' to.
    ''' </summary>
    Protected Overridable Sub ApplyTranslations()
        ' The help and send buttons show their text in upper case; the other captions keep
        ' Traduc's casing.
        HelpButton.Text = Traduc(583).ToUpper
        Label3.Text = Traduc(2262)
        ' Tabs are addressed by position 0 to 4 here, but by key in the Load handler, so
        ' reordering tabs in the designer changes which tab receives which caption.
        DataTabs.Tabs(1).Text = Traduc(1875)
        HospitalityItemsGroup.Text = Traduc(1876)
        GroupBox10.Text = Traduc(1876)
        GroupBox2.Text = Traduc(1876)
        GroupBox4.Text = Traduc(1876)
        GroupBox7.Text = Traduc(1876)
        HospitalityGeneralGroup.Text = Traduc(3)
        GroupBox1.Text = Traduc(3)
        GroupBox3.Text = Traduc(3)
        GroupBox6.Text = Traduc(3)
        GroupBox9.Text = Traduc(3)
        RetailManagementGroup.Text = Traduc(1879)
        TailoringManagementGroup.Text = Traduc(1879)
        GroupBox5.Text = Traduc(1879)
        HairdressingManagementGroup.Text = Traduc(1879)
        DataTabs.Tabs(0).Text = Traduc(1880)
        DataTabs.Tabs(2).Text = Traduc(1881)
        SendButton.Text = Traduc(2160).ToUpper
        Me.Text = Traduc(2263)
        ' Every None button takes the same text number (263), and every All button below takes
        ' 270, so the shared wording changes in one place.
        NoneTerminalsButton.Text = Traduc(263)
        HospitalityItemsNoneButton.Text = Traduc(263)
        HospitalityGeneralNoneButton.Text = Traduc(263)
        TailoringItemsNoneButton.Text = Traduc(263)
        TailoringGeneralNoneButton.Text = Traduc(263)
        TailoringManagementNoneButton.Text = Traduc(263)
        RetailItemsNoneButton.Text = Traduc(263)
        BakeryItemsNoneButton.Text = Traduc(263)
        HairdressingItemsNoneButton.Text = Traduc(263)
        RetailGeneralNoneButton.Text = Traduc(263)
        BakeryGeneralNoneButton.Text = Traduc(263)
        HairdressingGeneralNoneButton.Text = Traduc(263)
        RetailManagementNoneButton.Text = Traduc(263)
        BakeryManagementNoneButton.Text = Traduc(263)
        HairdressingManagementNoneButton.Text = Traduc(263)
        TellaNoBotonSinFoco1.Text = Traduc(263)
        TellaNoBotonSinFoco3.Text = Traduc(263)
        SharedManagementNoneButtonTwo.Text = Traduc(263)
        DataTabs.Tabs(3).Text = Traduc(2264)
        ProcessingLabel.Text = Traduc(2150)
        ExitButton.Text = Traduc(608)
        AutoProfilesCheck.Text = Traduc(1905)
        RetailItemsAllButton.Text = Traduc(270)
        BakeryItemsAllButton.Text = Traduc(270)
        HairdressingItemsAllButton.Text = Traduc(270)
        RetailGeneralAllButton.Text = Traduc(270)
        BakeryGeneralAllButton.Text = Traduc(270)
        HairdressingGeneralAllButton.Text = Traduc(270)
        RetailManagementAllButton.Text = Traduc(270)
        BakeryManagementAllButton.Text = Traduc(270)
        HairdressingManagementAllButton.Text = Traduc(270)
        HospitalityGeneralAllButton.Text = Traduc(270)
        HospitalityItemsAllButton.Text = Traduc(270)
        AllTerminalsButton.Text = Traduc(270)
        TailoringItemsAllButton.Text = Traduc(270)
        TailoringGeneralAllButton.Text = Traduc(270)
        TailoringManagementAllButton.Text = Traduc(270)
        SharedGeneralAllButtonTwo.Text = Traduc(270)
        SharedItemsAllButtonTwo.Text = Traduc(270)
        SharedManagementAllButtonTwo.Text = Traduc(270)
        DataTabs.Tabs(4).Text = Traduc(2265)
        Label2.Text = Traduc(2232)
        ' Each sector's item option set has exactly two choices, at positions 0 and 1, and each
        ' sector uses the same pair of texts.
        HospitalityItemOption.Items(0).DisplayText = Traduc(1179)
        HospitalityItemOption.Items(1).DisplayText = Traduc(1838)
        RetailItemOption.Items(0).DisplayText = Traduc(1179)
        RetailItemOption.Items(1).DisplayText = Traduc(1838)
        BakeryItemOption.Items(0).DisplayText = Traduc(1179)
        BakeryItemOption.Items(1).DisplayText = Traduc(1838)
        HairdressingItemOption.Items(0).DisplayText = Traduc(1179)
        HairdressingItemOption.Items(1).DisplayText = Traduc(1838)
        TailoringItemOption.Items(0).DisplayText = Traduc(1179)
        TailoringItemOption.Items(1).DisplayText = Traduc(1838)

        ' Items(n) = replaces the text at an existing position; it does not add entries, so these
        ' lists need their slots defined in the designer.
        NightclubList.Items(0) = Traduc(1902)
        ' The short tax name from the general parameters is placed into the translated pattern
        ' with String.Format, so the first general entry of each sector shows that name inside the
        ' translated text.
        HospitalityGeneralList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        HospitalityGeneralList.Items(1) = Traduc(1426)
        HospitalityGeneralList.Items(2) = Traduc(1901)
        HospitalityGeneralList.Items(3) = Traduc(1904)
        HospitalityGeneralList.Items(4) = Traduc(237)
        HospitalityGeneralList.Items(5) = Traduc(988)
        HospitalityGeneralList.Items(6) = Traduc(1914)
        HospitalityGeneralList.Items(7) = Traduc(8506)
        HospitalityGeneralList.Items(8) = Traduc(1840)
        HospitalityGeneralList.Items(9) = Traduc(14841)
        RetailGeneralList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        RetailGeneralList.Items(1) = Traduc(1426)
        RetailGeneralList.Items(2) = Traduc(1901)
        RetailGeneralList.Items(3) = Traduc(237)
        RetailGeneralList.Items(4) = Traduc(988)
        RetailGeneralList.Items(5) = Traduc(1914)
        RetailGeneralList.Items(6) = Traduc(8506)
        RetailGeneralList.Items(7) = Traduc(14841)
        BakeryGeneralList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        BakeryGeneralList.Items(1) = Traduc(1426)
        BakeryGeneralList.Items(2) = Traduc(1901)
        BakeryGeneralList.Items(3) = Traduc(1904)
        BakeryGeneralList.Items(4) = Traduc(237)
        BakeryGeneralList.Items(5) = Traduc(988)
        BakeryGeneralList.Items(6) = Traduc(1914)
        BakeryGeneralList.Items(7) = Traduc(8506)
        BakeryGeneralList.Items(8) = Traduc(1840)
        BakeryGeneralList.Items(9) = Traduc(1915)
        BakeryGeneralList.Items(10) = Traduc(14841)
        HairdressingGeneralList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        HairdressingGeneralList.Items(1) = Traduc(1426)
        HairdressingGeneralList.Items(2) = Traduc(1901)
        HairdressingGeneralList.Items(3) = Traduc(237)
        HairdressingGeneralList.Items(4) = Traduc(988)
        HairdressingGeneralList.Items(5) = Traduc(1914)
        HairdressingGeneralList.Items(6) = Traduc(8506)
        HairdressingGeneralList.Items(7) = Traduc(1889)
        HairdressingGeneralList.Items(8) = Traduc(14841)
        TailoringGeneralList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto)
        TailoringGeneralList.Items(1) = Traduc(1426)
        TailoringGeneralList.Items(2) = Traduc(1901)
        TailoringGeneralList.Items(3) = Traduc(237)
        TailoringGeneralList.Items(4) = Traduc(988)
        TailoringGeneralList.Items(5) = Traduc(1914)
        TailoringGeneralList.Items(6) = Traduc(8506)
        TailoringGeneralList.Items(7) = Traduc(8521)
        TailoringGeneralList.Items(8) = Traduc(14841)
        ' Sectors differ in length and order: hospitality items run to index 15, retail to 8,
        ' bakery to 14, hairdressing and tailoring to 9 and 10. For example, index 7 is
        ' Traduc(1226) here but Traduc(14842) in the retail items list, so a shared index does not
        ' mean a shared entry.
        HospitalityItemsList.Items(0) = Traduc(1837)
        HospitalityItemsList.Items(1) = Traduc(242)
        HospitalityItemsList.Items(2) = Traduc(8495)
        ' The "|---" prefix shows this entry as nested under the one above it; only the text
        ' changes, and the item's check state is set on its own.
        HospitalityItemsList.Items(3) = "|---" + Traduc(1907)
        HospitalityItemsList.Items(4) = Traduc(1567)
        HospitalityItemsList.Items(5) = Traduc(1897)
        HospitalityItemsList.Items(6) = Traduc(1249)
        HospitalityItemsList.Items(7) = Traduc(1226)
        HospitalityItemsList.Items(8) = Traduc(1717)
        HospitalityItemsList.Items(9) = Traduc(1887)
        HospitalityItemsList.Items(10) = Traduc(266)
        HospitalityItemsList.Items(11) = PrimeraEnMayusculas(Traduc(14740))
        ' Index 12 of the hospitality and bakery item lists gets a different text depending on
        ' FeatureFlags.IsHospitalityEdition; the slot is filled either way, so later indices keep
        ' their positions.
        If FeatureFlags.IsHospitalityEdition() Then
            HospitalityItemsList.Items(12) = Traduc(15281)
        Else
            HospitalityItemsList.Items(12) = Traduc(14842)
        End If
        HospitalityItemsList.Items(13) = Traduc(15224)
        HospitalityItemsList.Items(14) = Traduc(13697)
        HospitalityItemsList.Items(15) = Traduc(15609)
        RetailItemsList.Items(0) = Traduc(1837)
        RetailItemsList.Items(1) = Traduc(242)
        RetailItemsList.Items(2) = Traduc(8495)
        RetailItemsList.Items(3) = "|---" + Traduc(1907)
        RetailItemsList.Items(4) = Traduc(1717)
        RetailItemsList.Items(5) = Traduc(1887)
        RetailItemsList.Items(6) = Traduc(266)
        RetailItemsList.Items(7) = Traduc(14842)
        RetailItemsList.Items(8) = Traduc(15224)
        BakeryItemsList.Items(0) = Traduc(1837)
        BakeryItemsList.Items(1) = Traduc(242)
        BakeryItemsList.Items(2) = Traduc(8495)
        BakeryItemsList.Items(3) = "|---" + Traduc(1907)
        BakeryItemsList.Items(4) = Traduc(1567)
        BakeryItemsList.Items(5) = Traduc(1897)
        BakeryItemsList.Items(6) = Traduc(1249)
        BakeryItemsList.Items(7) = Traduc(1226)
        BakeryItemsList.Items(8) = Traduc(1717)
        BakeryItemsList.Items(9) = Traduc(1887)
        BakeryItemsList.Items(10) = Traduc(266)
        BakeryItemsList.Items(11) = PrimeraEnMayusculas(Traduc(14740))
        If FeatureFlags.IsHospitalityEdition() Then
            BakeryItemsList.Items(12) = Traduc(15281)
        Else
            BakeryItemsList.Items(12) = Traduc(14842)
        End If
        BakeryItemsList.Items(13) = Traduc(15224)
        BakeryItemsList.Items(14) = Traduc(15609)
        HairdressingItemsList.Items(0) = Traduc(1837)
        HairdressingItemsList.Items(1) = Traduc(242)
        HairdressingItemsList.Items(2) = Traduc(8495)
        HairdressingItemsList.Items(3) = "|---" + Traduc(1907)
        HairdressingItemsList.Items(4) = Traduc(1717)
        HairdressingItemsList.Items(5) = Traduc(1887)
        HairdressingItemsList.Items(6) = Traduc(266)
        HairdressingItemsList.Items(7) = Traduc(1474)
        HairdressingItemsList.Items(8) = Traduc(1913)
        HairdressingItemsList.Items(9) = Traduc(14842)
        TailoringItemsList.Items(0) = Traduc(1837)
        TailoringItemsList.Items(1) = Traduc(242)
        TailoringItemsList.Items(2) = Traduc(8495)
        TailoringItemsList.Items(3) = "|---" + Traduc(1907)
        TailoringItemsList.Items(4) = Traduc(1717)
        TailoringItemsList.Items(5) = Traduc(1887)
        TailoringItemsList.Items(6) = Traduc(266)
        TailoringItemsList.Items(7) = Traduc(8496)
        TailoringItemsList.Items(8) = Traduc(8522)
        TailoringItemsList.Items(9) = Traduc(3766)
        TailoringItemsList.Items(10) = Traduc(14842)
        ' Line lists hold five entries for hospitality and six for the other sectors; the extra
        ' slot 5 is Traduc(1894).
        HospitalityLinesList.Items(0) = Traduc(240)
        HospitalityLinesList.Items(1) = Traduc(1841)
        HospitalityLinesList.Items(2) = Traduc(1886)
        HospitalityLinesList.Items(3) = Traduc(199)
        HospitalityLinesList.Items(4) = Traduc(1893)
        RetailLinesList.Items(0) = Traduc(240)
        RetailLinesList.Items(1) = Traduc(1841)
        RetailLinesList.Items(2) = Traduc(1886)
        RetailLinesList.Items(3) = Traduc(199)
        RetailLinesList.Items(4) = Traduc(1893)
        RetailLinesList.Items(5) = Traduc(1894)
        BakeryLinesList.Items(0) = Traduc(240)
        BakeryLinesList.Items(1) = Traduc(1841)
        BakeryLinesList.Items(2) = Traduc(1886)
        BakeryLinesList.Items(3) = Traduc(199)
        BakeryLinesList.Items(4) = Traduc(1893)
        BakeryLinesList.Items(5) = Traduc(1894)
        HairdressingLinesList.Items(0) = Traduc(240)
        HairdressingLinesList.Items(1) = Traduc(1841)
        HairdressingLinesList.Items(2) = Traduc(1886)
        HairdressingLinesList.Items(3) = Traduc(199)
        HairdressingLinesList.Items(4) = Traduc(1893)
        HairdressingLinesList.Items(5) = Traduc(1894)
        TailoringLinesList.Items(0) = Traduc(240)
        TailoringLinesList.Items(1) = Traduc(1841)
        TailoringLinesList.Items(2) = Traduc(1886)
        TailoringLinesList.Items(3) = Traduc(199)
        TailoringLinesList.Items(4) = Traduc(1893)
        TailoringLinesList.Items(5) = Traduc(1894)
        ' All four management lists share the same ten entries in the same order. That is why both
        ' the retail and bakery All handlers can exclude index 3, which is Traduc(87) in every
        ' sector.
        RetailManagementList.Items(0) = Traduc(8523)
        RetailManagementList.Items(1) = Traduc(1895)
        RetailManagementList.Items(2) = Traduc(1896)
        RetailManagementList.Items(3) = Traduc(87)
        RetailManagementList.Items(4) = Traduc(1906)
        RetailManagementList.Items(5) = Traduc(1908)
        RetailManagementList.Items(6) = Traduc(1910)
        RetailManagementList.Items(7) = Traduc(5583)
        RetailManagementList.Items(8) = Traduc(1912)
        RetailManagementList.Items(9) = Traduc(1916)
        BakeryManagementList.Items(0) = Traduc(8523)
        BakeryManagementList.Items(1) = Traduc(1895)
        BakeryManagementList.Items(2) = Traduc(1896)
        BakeryManagementList.Items(3) = Traduc(87)
        BakeryManagementList.Items(4) = Traduc(1906)
        BakeryManagementList.Items(5) = Traduc(1908)
        BakeryManagementList.Items(6) = Traduc(1910)
        BakeryManagementList.Items(7) = Traduc(5583)
        BakeryManagementList.Items(8) = Traduc(1912)
        BakeryManagementList.Items(9) = Traduc(1916)
        HairdressingManagementList.Items(0) = Traduc(8523)
        HairdressingManagementList.Items(1) = Traduc(1895)
        HairdressingManagementList.Items(2) = Traduc(1896)
        HairdressingManagementList.Items(3) = Traduc(87)
        HairdressingManagementList.Items(4) = Traduc(1906)
        HairdressingManagementList.Items(5) = Traduc(1908)
        HairdressingManagementList.Items(6) = Traduc(1910)
        HairdressingManagementList.Items(7) = Traduc(5583)
        HairdressingManagementList.Items(8) = Traduc(1912)
        HairdressingManagementList.Items(9) = Traduc(1916)
        TailoringManagementList.Items(0) = Traduc(8523)
        TailoringManagementList.Items(1) = Traduc(1895)
        TailoringManagementList.Items(2) = Traduc(1896)
        TailoringManagementList.Items(3) = Traduc(87)
        TailoringManagementList.Items(4) = Traduc(1906)
        TailoringManagementList.Items(5) = Traduc(1908)
        TailoringManagementList.Items(6) = Traduc(1910)
        TailoringManagementList.Items(7) = Traduc(5583)
        TailoringManagementList.Items(8) = Traduc(1912)
        TailoringManagementList.Items(9) = Traduc(1916)
    End Sub
#End Region

    ''' <summary>
    ''' LimpiarPantalla runs only after InitializeComponent, so the designer-created controls
    ''' already exist when it is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.LimpiarPantalla()
    End Sub
    ''' <summary>
    ''' Handles the form's UP event. Only the Inicio mode sets up escape handling and restores the
    ''' position; every other mode returns without doing anything.
    ''' </summary>
    Private Sub FormUp(ByVal modo As ConstantesCAPA.Modos) Handles Me.UP
        If modo = Modos.Inicio Then
            ControlEscape(Me, Me.Name, Me.Text)
            Me.RestauraPosicionClick()
        End If
    End Sub
    ''' <summary>
    ''' Order matters here: the log must exist before Send or the log button use it, tab visibility
    ''' comes before the defaults, and the grid is filled last.
    ''' </summary>
    Private Sub FormEnvioLocCAT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The log preview is built from Label1 and MessagesListBox, a translated title, the
        ' current Windows account name and the log folder from the system parameters.
        logcreado = New CapaUtil.PreviewNueva(Label1, MessagesListBox, Traduc(1541), WindowsIdentity.GetCurrent.Name.ToString, Parametro_Sistema.RutaLogs)
        ' The preview is closed right after it is created; the instance stays in logcreado for
        ' LimpiarPrevisiones and MostrarLog.
        Utilidades.CerrarPreviewNueva(logcreado)
        ' Exactly one branch decides the visible tabs. Flags checked earlier win, so a system that
        ' is both EsMiHotel and EsPeluquerias gets this first branch.
        If Parametro_Sistema.EsMiHotel OrElse Parametro_Sistema.EsCamara Then
            If Parametro_Sistema.EsHostPanaderias Then
                If Parametro_Sistema.EsHostLandalix Then
                    ' Landalix bakery hosts get a taller general group, 300 against the designer's
                    ' 288. The items group moves from x 237 to x 244, widening the gap after the
                    ' general group, which spans x 3 to 231.
                    GroupBox1.Height = 300
                    GroupBox2.Location = New Point(244, GroupBox2.Location.Y)
                End If
            Else
                ' When the host is not a bakery host, UltraTabPageControl1 is hidden and the tab
                ' keyed "hosteleria" is selected. The key string must match the tab key set in the
                ' designer.
                UltraTabPageControl1.Tab.Visible = False
                DataTabs.SelectedTab = DataTabs.Tabs("hosteleria")
            End If
            ' Both hospitality sub-cases hide the hairdressing and tailoring tabs.
            HairdressingTabPage.Tab.Visible = False

            TailoringTabPage.Tab.Visible = False
        ElseIf Parametro_Sistema.EsPeluquerias OrElse Parametro_Sistema.EsDataWedgeGarlanex Then
            HairdressingTabPage.Tab.Visible = True
            UltraTabPageControl1.Tab.Visible = False

            UltraTabPageControl2.Tab.Visible = False

            TailoringTabPage.Tab.Visible = False

            DataTabs.SelectedTab = DataTabs.Tabs("peluquerias")
        ElseIf Parametro_Sistema.EsTyC Then
            UltraTabPageControl1.Tab.Visible = False

            UltraTabPageControl2.Tab.Visible = False
            HairdressingTabPage.Tab.Visible = False

            TailoringTabPage.Tab.Visible = True

            DataTabs.SelectedTab = DataTabs.Tabs("tyc")
        Else
            UltraTabPageControl2.Tab.Visible = False

            UltraTabPageControl1.Tab.Visible = False
            HairdressingTabPage.Tab.Visible = False

            TailoringTabPage.Tab.Visible = False

            DataTabs.ActiveTab = DataTabs.Tabs.Item(1)
            DataTabs.SelectedTab = DataTabs.Tabs.Item(1)
        End If
            ' Default checks depend only on the bakery-host flags, not on which tab is shown. A
            ' bakery host gets general entries 0 to 9 and item entries 0 to 7 of the bakery lists.
            ' Every other system gets the same ranges in the hospitality lists instead, but only
            ' entries 0 to 7 of its general list.
            If Parametro_Sistema.EsHostLandalix OrElse Parametro_Sistema.EsHostPanaderias Then
                BakeryGeneralList.SetItemChecked(0, True)
                BakeryGeneralList.SetItemChecked(1, True)
                BakeryGeneralList.SetItemChecked(2, True)
                BakeryGeneralList.SetItemChecked(3, True)
                BakeryGeneralList.SetItemChecked(4, True)
                BakeryGeneralList.SetItemChecked(5, True)
                BakeryGeneralList.SetItemChecked(6, True)
                BakeryGeneralList.SetItemChecked(7, True)
                BakeryGeneralList.SetItemChecked(8, True)
                BakeryGeneralList.SetItemChecked(9, True)
                BakeryItemsList.SetItemChecked(0, True)
                BakeryItemsList.SetItemChecked(1, True)
                BakeryItemsList.SetItemChecked(2, True)
                BakeryItemsList.SetItemChecked(3, True)
                BakeryItemsList.SetItemChecked(4, True)
                BakeryItemsList.SetItemChecked(5, True)
                BakeryItemsList.SetItemChecked(6, True)
                BakeryItemsList.SetItemChecked(7, True)
            Else
                ' The hospitality general list has ten entries but only 0 to 7 are pre-checked, so
                ' 8 (Traduc(1840)) and 9 (Traduc(14841)) start unchecked.
                HospitalityGeneralList.SetItemChecked(0, True)
                HospitalityGeneralList.SetItemChecked(1, True)
                HospitalityGeneralList.SetItemChecked(2, True)
                HospitalityGeneralList.SetItemChecked(3, True)
                HospitalityGeneralList.SetItemChecked(4, True)
                HospitalityGeneralList.SetItemChecked(5, True)
                HospitalityGeneralList.SetItemChecked(6, True)
                HospitalityGeneralList.SetItemChecked(7, True)
                HospitalityItemsList.SetItemChecked(0, True)
                HospitalityItemsList.SetItemChecked(1, True)
                HospitalityItemsList.SetItemChecked(2, True)
                HospitalityItemsList.SetItemChecked(3, True)
                HospitalityItemsList.SetItemChecked(4, True)
                HospitalityItemsList.SetItemChecked(5, True)
                HospitalityItemsList.SetItemChecked(6, True)
                HospitalityItemsList.SetItemChecked(7, True)
            End If
            ' From here on the defaults apply on every system, even when the matching tab is
            ' hidden. Hairdressing gets general 0 to 6 and items 0 to 6, and retail gets
            ' management 0 to 9, general 0 to 7 and items 0 to 7.
            HairdressingGeneralList.SetItemChecked(0, True)
            HairdressingGeneralList.SetItemChecked(1, True)
            HairdressingGeneralList.SetItemChecked(2, True)
            HairdressingGeneralList.SetItemChecked(3, True)
            HairdressingGeneralList.SetItemChecked(4, True)
            HairdressingGeneralList.SetItemChecked(5, True)
            HairdressingGeneralList.SetItemChecked(6, True)
            HairdressingItemsList.SetItemChecked(0, True)
            HairdressingItemsList.SetItemChecked(1, True)
            HairdressingItemsList.SetItemChecked(2, True)
            HairdressingItemsList.SetItemChecked(3, True)
            HairdressingItemsList.SetItemChecked(4, True)
            HairdressingItemsList.SetItemChecked(5, True)
            HairdressingItemsList.SetItemChecked(6, True)

            ' Load checks all ten retail management entries, including index 3. The All button
            ' below leaves index 3 unchecked, so the two starting states differ.
            RetailManagementList.SetItemChecked(0, True)
            RetailManagementList.SetItemChecked(1, True)
            RetailManagementList.SetItemChecked(2, True)
            RetailManagementList.SetItemChecked(3, True)
            RetailManagementList.SetItemChecked(4, True)
            RetailManagementList.SetItemChecked(5, True)
            RetailManagementList.SetItemChecked(6, True)
            RetailManagementList.SetItemChecked(7, True)
            RetailManagementList.SetItemChecked(8, True)
            RetailManagementList.SetItemChecked(9, True)


            RetailGeneralList.SetItemChecked(0, True)
            RetailGeneralList.SetItemChecked(1, True)
            RetailGeneralList.SetItemChecked(2, True)
            RetailGeneralList.SetItemChecked(3, True)
            RetailGeneralList.SetItemChecked(4, True)
            RetailGeneralList.SetItemChecked(5, True)
            RetailGeneralList.SetItemChecked(6, True)
            RetailGeneralList.SetItemChecked(7, True)

            RetailItemsList.SetItemChecked(0, True)
            RetailItemsList.SetItemChecked(1, True)
            RetailItemsList.SetItemChecked(2, True)
            RetailItemsList.SetItemChecked(3, True)
            RetailItemsList.SetItemChecked(4, True)
            RetailItemsList.SetItemChecked(5, True)
            RetailItemsList.SetItemChecked(6, True)
            RetailItemsList.SetItemChecked(7, True)
            ' The terminal table is filled after the lists are set up, so the grid rows that Send
            ' counts are present once the form has loaded.
            CargaGrid()

    End Sub
    ''' <summary>
    ''' Loads the TermOfflineCAT table of TerminalsDataSet with each terminal's code, description
    ''' and connection settings, sorted by Descripcion.
    ''' </summary>
    Private Sub CargaGrid()
        CargarDatos(Me.TerminalsDataSet.TermOfflineCAT, "SELECT Codigo,Descripcion,ServidorSQLCAT,InstanciaSQLCAT,UsuarioCAT,PasswordCAT,PuertoSQLCAT,TipoConexionSQLCAT FROM TermOfflineCAT ORDER BY Descripcion")
    End Sub
    ''' <summary>
    ''' Checks every entry. With an empty list the loop runs 0 To -1 and does nothing, and the same
    ''' holds for each All/None loop below.
    ''' </summary>
    Private Sub btn_todos_articulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HospitalityItemsAllButton.Click
        Dim cont As Integer
        For cont = 0 To HospitalityItemsList.Items.Count - 1
            HospitalityItemsList.SetItemChecked(cont, True)
        Next
    End Sub
    ''' <summary>
    ''' Clears every item entry. When utilidades.tipoentorno is not 2, it then re-checks positions 7
    ''' and 8, Traduc(1226) and Traduc(1717), so in that environment None still leaves two entries
    ''' checked.
    ''' </summary>
    Private Sub btn_ninguno_articulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HospitalityItemsNoneButton.Click
        Dim cont As Integer
        For cont = 0 To HospitalityItemsList.Items.Count - 1
            HospitalityItemsList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            HospitalityItemsList.SetItemChecked(7, True)
            HospitalityItemsList.SetItemChecked(8, True)
        End If
    End Sub

    ''' <summary>
    ''' Checks all ten hospitality general entries, including 8 and 9, which the Load defaults leave
    ''' off.
    ''' </summary>
    Private Sub btn_todo_datosgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HospitalityGeneralAllButton.Click
        Dim cont As Integer
        For cont = 0 To HospitalityGeneralList.Items.Count - 1
            HospitalityGeneralList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Clears the general list; outside tipoentorno 2 it keeps positions 2 (Traduc(1901)) and 5
    ''' (Traduc(988)) checked.
    ''' </summary>
    Private Sub btn_ninguno_datosgen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HospitalityGeneralNoneButton.Click
        Dim cont As Integer
        For cont = 0 To HospitalityGeneralList.Items.Count - 1
                HospitalityGeneralList.SetItemChecked(cont, False)
        Next

        If utilidades.tipoentorno <> 2 Then
            HospitalityGeneralList.SetItemChecked(2, True)
            HospitalityGeneralList.SetItemChecked(5, True)
        End If
    End Sub
    ''' <summary>
    ''' Checks every retail management entry, then unchecks index 3. The unchecking comes after the
    ''' loop, so reordering these steps would leave index 3 checked.
    ''' </summary>
    Private Sub btn_todos_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailManagementAllButton.Click
        Dim cont As Integer
        For cont = 0 To RetailManagementList.Items.Count - 1
            RetailManagementList.SetItemChecked(cont, True)
        Next
        RetailManagementList.SetItemChecked(3, False)
    End Sub
    ''' <summary>
    ''' Management None clears everything; unlike the general and items None buttons, it has no
    ''' tipoentorno exception.
    ''' </summary>
    Private Sub btn_ningun_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailManagementNoneButton.Click
        Dim cont As Integer
        For cont = 0 To RetailManagementList.Items.Count - 1
            RetailManagementList.SetItemChecked(cont, False)
        Next
    End Sub
    ''' <summary>
    ''' Checks all nine retail item entries, 0 to 8, one more than the Load defaults cover.
    ''' </summary>
    Private Sub btn_arti_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailItemsAllButton.Click
        Dim cont As Integer
        For cont = 0 To RetailItemsList.Items.Count - 1
            RetailItemsList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 7 and 8 are re-checked; in the retail item list these are
    ''' Traduc(14842) and Traduc(15224), different entries from the hospitality positions with the
    ''' same numbers.
    ''' </summary>
    Private Sub btn_noarti_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailItemsNoneButton.Click
        Dim cont As Integer
        For cont = 0 To RetailItemsList.Items.Count - 1
            RetailItemsList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            RetailItemsList.SetItemChecked(7, True)
            RetailItemsList.SetItemChecked(8, True)
        End If
    End Sub
    ''' <summary>
    ''' Checks all eight retail general entries.
    ''' </summary>
    Private Sub btn_gen_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailGeneralAllButton.Click
        Dim cont As Integer
        For cont = 0 To RetailGeneralList.Items.Count - 1
            RetailGeneralList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 2 and 5 are re-checked; in the retail general list, 5 is
    ''' Traduc(1914), whereas in the hospitality list it is Traduc(988).
    ''' </summary>
    Private Sub btn_nogen_GEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailGeneralNoneButton.Click
        Dim cont As Integer
        For cont = 0 To RetailGeneralList.Items.Count - 1
            RetailGeneralList.SetItemChecked(cont, False)
        Next

        If utilidades.tipoentorno <> 2 Then
            RetailGeneralList.SetItemChecked(2, True)
            RetailGeneralList.SetItemChecked(5, True)
        End If

    End Sub
    ''' <summary>
    ''' Selects every grid row. Selection, not a checkbox, is what Send counts, so this makes every
    ''' loaded terminal a target.
    ''' </summary>
    Private Sub btn_todos_tecnicos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllTerminalsButton.Click
        Dim cont As Integer
        For cont = 0 To TerminalsGrid.Rows.Count - 1
            TerminalsGrid.Rows(cont).Selected = True
        Next

    End Sub
    ''' <summary>
    ''' Deselects every grid row; pressing Send afterwards shows the no-terminal message and stops.
    ''' </summary>
    Private Sub btn_ningun_tecnicos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneTerminalsButton.Click
        Dim cont As Integer
        For cont = 0 To TerminalsGrid.Rows.Count - 1
            TerminalsGrid.Rows(cont).Selected = False
        Next

    End Sub

    ''' <summary>
    ''' Clears every bakery management entry, with no tipoentorno exception.
    ''' </summary>
    Private Sub btn_nogest_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryManagementNoneButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryManagementList.Items.Count - 1
            BakeryManagementList.SetItemChecked(cont, False)
        Next
    End Sub

    ''' <summary>
    ''' Same rule as the retail All button: every entry is checked, then index 3 is cleared.
    ''' </summary>
    Private Sub btn_gest_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryManagementAllButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryManagementList.Items.Count - 1
            BakeryManagementList.SetItemChecked(cont, True)
        Next
        BakeryManagementList.SetItemChecked(3, False)
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 2 (Traduc(1901)) and 5 (Traduc(988)) of the bakery general
    ''' list stay checked.
    ''' </summary>
    Private Sub btn_nogen_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryGeneralNoneButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryGeneralList.Items.Count - 1
            BakeryGeneralList.SetItemChecked(cont, False)
        Next

        If utilidades.tipoentorno <> 2 Then
            BakeryGeneralList.SetItemChecked(2, True)
            BakeryGeneralList.SetItemChecked(5, True)
        End If

    End Sub

    ''' <summary>
    ''' Checks all eleven bakery general entries, including 10, which the Load defaults leave off.
    ''' </summary>
    Private Sub btn_gen_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryGeneralAllButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryGeneralList.Items.Count - 1
            BakeryGeneralList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 7 (Traduc(1226)) and 8 (Traduc(1717)) of the bakery item
    ''' list stay checked, the same pair as in the hospitality items.
    ''' </summary>
    Private Sub btn_noarti_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryItemsNoneButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryItemsList.Items.Count - 1
            BakeryItemsList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            BakeryItemsList.SetItemChecked(7, True)
            BakeryItemsList.SetItemChecked(8, True)
        End If
    End Sub

    ''' <summary>
    ''' Checks all fifteen bakery item entries, 0 to 14.
    ''' </summary>
    Private Sub btn_arti_PAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BakeryItemsAllButton.Click
        Dim cont As Integer
        For cont = 0 To BakeryItemsList.Items.Count - 1
            BakeryItemsList.SetItemChecked(cont, True)
        Next
    End Sub

#Region "PELUQUERIAS"
    ''' <summary>
    ''' Clears every hairdressing management entry, with no tipoentorno exception.
    ''' </summary>
    Private Sub btn_nogest_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingManagementNoneButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingManagementList.Items.Count - 1
            HairdressingManagementList.SetItemChecked(cont, False)
        Next
    End Sub

    ''' <summary>
    ''' Unlike retail and bakery, the hairdressing All button checks index 3 as well.
    ''' </summary>
    Private Sub btn_gest_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingManagementAllButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingManagementList.Items.Count - 1
            HairdressingManagementList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Hairdressing general None clears everything; no positions are kept, whatever the tipoentorno
    ''' value.
    ''' </summary>
    Private Sub btn_nogen_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingGeneralNoneButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingGeneralList.Items.Count - 1
            HairdressingGeneralList.SetItemChecked(cont, False)
        Next
    End Sub

    ''' <summary>
    ''' Checks all nine hairdressing general entries, including 7 and 8, which the Load defaults
    ''' leave off.
    ''' </summary>
    Private Sub btn_gen_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingGeneralAllButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingGeneralList.Items.Count - 1
            HairdressingGeneralList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, only position 7 (Traduc(1474)) stays checked; this is the one item
    ''' None handler that keeps a single entry.
    ''' </summary>
    Private Sub btn_noarti_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingItemsNoneButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingItemsList.Items.Count - 1
            HairdressingItemsList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            HairdressingItemsList.SetItemChecked(7, True)
        End If
    End Sub

    ''' <summary>
    ''' Checks all ten hairdressing item entries, 0 to 9, beyond the Load defaults of 0 to 6.
    ''' </summary>
    Private Sub btn_arti_PEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HairdressingItemsAllButton.Click
        Dim cont As Integer
        For cont = 0 To HairdressingItemsList.Items.Count - 1
            HairdressingItemsList.SetItemChecked(cont, True)
        Next
    End Sub
#End Region

#Region "TyC"

    ''' <summary>
    ''' Checks all nine tailoring general entries; Load sets no defaults for the tailoring lists.
    ''' </summary>
    Private Sub btn_totTyC_gen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringGeneralAllButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringGeneralList.Items.Count - 1
            TailoringGeneralList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 2 (Traduc(1901)) and 5 (Traduc(1914)) of the tailoring
    ''' general list stay checked.
    ''' </summary>
    Private Sub btn_ninTyC_gen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringGeneralNoneButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringGeneralList.Items.Count - 1
            TailoringGeneralList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            TailoringGeneralList.SetItemChecked(2, True)
            TailoringGeneralList.SetItemChecked(5, True)
        End If
    End Sub

    ''' <summary>
    ''' Checks all eleven tailoring item entries, 0 to 10.
    ''' </summary>
    Private Sub btn_totTyC_art_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringItemsAllButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringItemsList.Items.Count - 1
            TailoringItemsList.SetItemChecked(cont, True)
        Next
    End Sub

    ''' <summary>
    ''' Outside tipoentorno 2, positions 9 (Traduc(3766)) and 10 (Traduc(14842)) are re-checked.
    ''' These are the last two slots here, while the other item lists keep 7 and 8.
    ''' </summary>
    Private Sub btn_ninTyC_art_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringItemsNoneButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringItemsList.Items.Count - 1
            TailoringItemsList.SetItemChecked(cont, False)
        Next
        If utilidades.tipoentorno <> 2 Then
            TailoringItemsList.SetItemChecked(9, True)
            TailoringItemsList.SetItemChecked(10, True)
        End If

    End Sub

    ''' <summary>
    ''' Checks all ten tailoring management entries, index 3 included.
    ''' </summary>
    Private Sub btn_totTyC_gest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringManagementAllButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringManagementList.Items.Count - 1
            TailoringManagementList.SetItemChecked(cont, True)
        Next
    End Sub


    ''' <summary>
    ''' Clears every tailoring management entry, with no tipoentorno exception.
    ''' </summary>
    Private Sub btn_ninTyC_gest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TailoringManagementNoneButton.Click
        Dim cont As Integer
        For cont = 0 To TailoringManagementList.Items.Count - 1
            TailoringManagementList.SetItemChecked(cont, False)
        Next
    End Sub

#End Region

    ''' <summary>
    ''' Runs the transfer for the selected terminals. The panels are hidden while it runs, and
    ''' Finally shows them again whether the transfer ends normally, throws, or returns early.
    ''' </summary>
    Private Sub btn_enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        Try
            ' With no selected rows the user gets a message and focus moves to the tabs. Exit Sub
            ' inside Try still runs Finally, which only shows controls that were never hidden.
            If TerminalsGrid.Rows.GetRowCount(GridRowType.Selected) = 0 Then
                msgbox(Traduc(15375))
                DataTabs.Focus()
                Exit Sub
            End If
            ' Clears earlier previews so the log shown afterwards covers only this send.
            logcreado.LimpiarPrevisiones()
            ' The processing label is moved to the data panel's position, so it takes that panel's
            ' place while the panel is hidden.
            ProcessingLabel.Location = DataPanel.Location
            ProcessingLabel.Visible = True
            SendButton.Enabled = False
            DataPanel.Visible = False
            TerminalSelectionPanel.Visible = False
            ' The transfer runs on this same UI thread, so DoEvents lets the hidden panels and the
            ' label be painted before the call starts.
            Application.DoEvents()
            NuevaCAPAEnviarDatosATerminalOffLine()
        Catch ex As Exception
            msgbox(ex.Message)
        Finally
            ProcessingLabel.Visible = False
            SendButton.Enabled = True
            DataPanel.Visible = True
            TerminalSelectionPanel.Visible = True
        End Try


    End Sub

    ''' <summary>
    ''' Displays the log kept in logcreado, including the messages from the most recent send.
    ''' </summary>
    Private Sub BtnMostrarLog_Click(sender As System.Object, e As System.EventArgs) Handles ShowLogItemButton.Click
        logcreado.MostrarLog()
    End Sub

End Class
