' Loads and shows the SII configuration of one profile. On load it clears the configuration
' tables, loads the stored configuration and, when the binding source has no current row, binds
' profile 0 and replicates that profile's configuration for this terminal. It then reloads the
' configuration for the bound profile, loads the CDR requests and accepts all changes. A popup
' profile search lets the user switch profiles, and its callback reloads the configuration for the
' picked one.
Imports CapaDatos.CD_SII

Public Class ConfigSiiForm
    Private selectorPerfiles As CapaUtil.ISelectorBuscador(Of DataTable, DataRow)

    Public Sub New()
        InitializeComponent()
        Inicializacion()
    End Sub

    Private Sub upFormConfigSII_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Titulo = ftTag
        ' Clearing the three tables first keeps rows from an earlier load from mixing with the new
        ' ones.
        Me.ConfigDataSet.SII_Config.Clear()
        Me.ConfigDataSet.SII_ConfigMediosCobroEfectivo.Clear()
        Me.ConfigDataSet.SII_ConfigFP_Efectivo.Clear()

        Perfil.Text = ""

        Dim Configuracion As CapaDatos.CD_SII.Configuracion = New CapaDatos.CD_SII.Configuracion(zs, GestionadorConfiguraciones)
        Configuracion.CargarECRSII_Config(ConfigDataSet.SII_Config)
        Dim Solis_CDR As CapaDatos.CD_SII.Solicitudes_CDR = New CapaDatos.CD_SII.Solicitudes_CDR(zs)

        If Perfil.Text.CompareTo("") = 0 Then
            Perfil.Value = -1
        End If

        ' A position of -1 means the binding source has no current row, so profile 0 is bound and
        ' its configuration is replicated for the terminal.
        If SiiConfigBindingSource.Position = -1 Then
            Perfil.Text = "0" : Perfil.DataBind()
            Configuracion.ReplicarConfigSII_Perfil(0, TerminalID, {0}, ConfigDataSet)
        End If

        Configuracion.CargarECRSII_Config(ConfigDataSet.SII_Config, Perfil.Text)
        Solis_CDR.CargarSolicitudesSII_CDR(ConfigDataSet.SolicitudesSII_CDR)

        ' Marks every loaded row as unchanged, so only later user edits count as pending changes.
        ConfigDataSet.AcceptChanges()
    End Sub

    'Inicializa el formulario
    Private Sub Inicializacion()
        Titulo = ftTag
        CommandMetodoEnclave = "zzInicializacion"
    End Sub

#Region "Buscador de perfiles"

    ''' <summary>
    ''' The popup lists profiles from sii_config, with Perfil as the value and FechaSII_Inicial as
    ''' the text. Single selection is on, and the choice goes to CallBackDespuesSeleccionPerfil.
    ''' </summary>
    Private Sub IniciarBuscadorPerfiles()
        'Muestra el buscador y captura el resultado
        Me.selectorPerfiles = PFGuiHelper.CrearSelectorBuscadorPopup(Me,
                                                                     ID_US, PFGuiHelper.enumPermisosES_NONE,
                                                                     pSQL:="Select sii_config.Perfil, sii_config.FechaSII_Inicial, sii_config.FechaSII_Final, sii_config.VersionSII From sii_config", pWhere:="", pOrderBy:="",
                                                                     pTitulo:="Selecciona perfil de la ventana", pOrdenBusqueda:="Por Perfil",
                                                                     pNombreCampoValueMember:="Perfil",
                                                                     pNombreCampoDisplayMember:="FechaSII_Inicial",
                                                                     pNombreCampoDescripcion:="FechaSII_Inicial",
                                                                     pMultipleSelect:=False,
                                                                     pTituloNuevo:=Nothing, pEscribirTituloNuevo:=Nothing,
                                                                     pEsquemaGuardado:=zsAs.Sistema,
                                                                     pCallBackDespuesSeleccion:=AddressOf CallBackDespuesSeleccionPerfil)
    End Sub

    Private Function CallBackDespuesSeleccionPerfil(pDT As DataTable) As Boolean
        ' With no table, nothing changes and the callback still returns True.
        If pDT Is Nothing Then
            Return True
        End If

        ' The result table holds name/value rows, so the row whose first column is "Perfil"
        ' supplies the profile number in "Valor".
        Dim Perfil As Integer = pDT.Select(String.Format("ItemArray[0]='{0}'", "Perfil"))(0).Item("Valor")
        Me.Perfil.Value = Perfil
        Me.Perfil.DataBind()
        Dim Configuracion As CapaDatos.CD_SII.Configuracion = New CapaDatos.CD_SII.Configuracion(zs, GestionadorConfiguraciones)
        Configuracion.CargarECRSII_Config(ConfigDataSet.SII_Config, Perfil)
        Return True
    End Function
#End Region

End Class
