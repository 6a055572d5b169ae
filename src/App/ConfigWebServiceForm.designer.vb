<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigWebServiceForm
    Inherits CapaUtil.zFormBase

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IBindingList", -1)
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Activo")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoServicio")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningIP")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListeningPort")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConexionSegura")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateStore")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePath")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificatePassword")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CertificateDomain")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AccesoEncriptado")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarPassword")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClaveEncriptacion")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MensajeComandaAceptada")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Audiencia")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Usuarios_Config_WebService_Servidores")
        Dim UltraGridBand17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Usuarios_Config_WebService_Servidores", 0)
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Login")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ConControlEmpleado")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Config_WebService_Comandos_Config_WebService_Usuarios1")
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Config_WebService_Comandos_Config_WebService_Usuarios1", 1)
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaServidor")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaUsuario")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaComando")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comando")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ServersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigDataSet = New CapaDatos.DsConfigWebService()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.BackOfficeGrid = New CapaUtil.TellaNoGrid()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SinqroGrid = New CapaUtil.TellaNoGrid()
        Me.WordpressTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.WordpressGrid = New CapaUtil.TellaNoGrid()
        Me.RestApiTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.RestApiGrid = New CapaUtil.TellaNoGrid()
        Me.SyleNexTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SyleNexGrid = New CapaUtil.TellaNoGrid()
        Me.KitchenAlertsTabPage = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.KitchenAlertsGrid = New CapaUtil.TellaNoGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ServicesTabs = New CapaUtil.TellaNoPestanya()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IP_ServidorMensajes = New CapaUtil.TellaNoEditorTexto()
        Me.ActivoLabel = New System.Windows.Forms.Label()
        Me.Activo = New CapaUtil.TellaNoEditorCheck()
        Me.TerminalLinkLabel = New CapaUtil.TellaNoLabelAsociado()
        Me.BuscarTerminal = New CapaUtil.TellaNoBotonBuscador()
        Me.Terminal = New CapaUtil.TellaNoEditorNumerico()
        Me.LblTerminal = New System.Windows.Forms.Label()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BottomToolStrip = New CapaUtil.TellaNoToolStrip()
        Me.WordpressConfigButton = New System.Windows.Forms.ToolStripButton()
        Me.PanelPpal.SuspendLayout()
        CType(Me.ServersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.BackOfficeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.SinqroGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WordpressTabPage.SuspendLayout()
        CType(Me.WordpressGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RestApiTabPage.SuspendLayout()
        CType(Me.RestApiGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SyleNexTabPage.SuspendLayout()
        CType(Me.SyleNexGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KitchenAlertsTabPage.SuspendLayout()
        CType(Me.KitchenAlertsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ServicesTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServicesTabs.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.IP_ServidorMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.BottomToolStrip)
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(888, 650)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.BottomToolStrip, 0)
        '
        'ServersBindingSource
        '
        Me.ServersBindingSource.DataMember = "FK_Config_WebService_Servidores_Config_WebService"
        Me.ServersBindingSource.DataSource = Me.ConfigBindingSource
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config_WebService"
        Me.ConfigBindingSource.DataSource = Me.ConfigDataSet
        '
        'ConfigDataSet
        '
        Me.ConfigDataSet.DataSetName = "DsConfigWebService"
        Me.ConfigDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.BackOfficeGrid)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(839, 362)
        '
        'BackOfficeGrid
        '
        Me.BackOfficeGrid.ArribaAbajo = False
        Me.BackOfficeGrid.AsignarLayoutEdicion = True
        Me.BackOfficeGrid.AsignarLayoutLectura = False
        Me.BackOfficeGrid.BloquearEdicion = False
        Me.BackOfficeGrid.DataSource = Me.ServersBindingSource
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackOfficeGrid.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn17.Header.VisiblePosition = 14
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn20.Header.VisiblePosition = 2
        UltraGridColumn21.Header.VisiblePosition = 3
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn23.Header.VisiblePosition = 5
        UltraGridColumn24.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        UltraGridColumn25.Header.VisiblePosition = 0
        UltraGridColumn26.Header.VisiblePosition = 1
        UltraGridColumn27.Header.VisiblePosition = 2
        UltraGridColumn28.Header.VisiblePosition = 3
        UltraGridColumn29.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        Me.BackOfficeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.BackOfficeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.BackOfficeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.BackOfficeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.BackOfficeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.Black
        Me.BackOfficeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.BackOfficeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BackOfficeGrid.DisplayLayout.Override.FixedRowAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.BackOfficeGrid.DisplayLayout.Override.HeaderAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.BackOfficeGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackOfficeGrid.DisplayLayout.Override.RowAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackOfficeGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook1.Appearance = Appearance8
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook1.ThumbAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook1.TrackAppearance = Appearance10
        Me.BackOfficeGrid.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.BackOfficeGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackOfficeGrid.Location = New System.Drawing.Point(6, 18)
        Me.BackOfficeGrid.Name = "GridBackOffice"
        Me.BackOfficeGrid.Size = New System.Drawing.Size(820, 325)
        Me.BackOfficeGrid.TabIndex = 6
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.SinqroGrid)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(839, 362)
        '
        'SinqroGrid
        '
        Me.SinqroGrid.ArribaAbajo = False
        Me.SinqroGrid.AsignarLayoutEdicion = True
        Me.SinqroGrid.AsignarLayoutLectura = False
        Me.SinqroGrid.BloquearEdicion = False
        Me.SinqroGrid.DataSource = Me.ServersBindingSource
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SinqroGrid.DisplayLayout.Appearance = Appearance11
        UltraGridColumn30.Header.VisiblePosition = 0
        UltraGridColumn31.Header.VisiblePosition = 1
        UltraGridColumn32.Header.VisiblePosition = 2
        UltraGridColumn33.Header.VisiblePosition = 3
        UltraGridColumn34.Header.VisiblePosition = 4
        UltraGridColumn35.Header.VisiblePosition = 5
        UltraGridColumn36.Header.VisiblePosition = 6
        UltraGridColumn37.Header.VisiblePosition = 7
        UltraGridColumn38.Header.VisiblePosition = 8
        UltraGridColumn39.Header.VisiblePosition = 9
        UltraGridColumn40.Header.VisiblePosition = 10
        UltraGridColumn41.Header.VisiblePosition = 11
        UltraGridColumn42.Header.VisiblePosition = 12
        UltraGridColumn43.Header.VisiblePosition = 13
        UltraGridColumn44.Header.VisiblePosition = 15
        UltraGridColumn45.Header.VisiblePosition = 16
        UltraGridColumn46.Header.VisiblePosition = 14
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46})
        UltraGridColumn47.Header.VisiblePosition = 0
        UltraGridColumn48.Header.VisiblePosition = 1
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn50.Header.VisiblePosition = 3
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridColumn52.Header.VisiblePosition = 5
        UltraGridColumn53.Header.VisiblePosition = 6
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53})
        UltraGridColumn54.Header.VisiblePosition = 0
        UltraGridColumn55.Header.VisiblePosition = 1
        UltraGridColumn56.Header.VisiblePosition = 2
        UltraGridColumn57.Header.VisiblePosition = 3
        UltraGridColumn58.Header.VisiblePosition = 4
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58})
        Me.SinqroGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.SinqroGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.SinqroGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.SinqroGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SinqroGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance12.ForeColor = System.Drawing.Color.Black
        Me.SinqroGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.SinqroGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SinqroGrid.DisplayLayout.Override.FixedRowAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SinqroGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SinqroGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SinqroGrid.DisplayLayout.Override.RowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SinqroGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance17
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook2.Appearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook2.ThumbAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook2.TrackAppearance = Appearance20
        Me.SinqroGrid.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.SinqroGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SinqroGrid.Location = New System.Drawing.Point(6, 18)
        Me.SinqroGrid.Name = "GridSinqro"
        Me.SinqroGrid.Size = New System.Drawing.Size(820, 325)
        Me.SinqroGrid.TabIndex = 6
        '
        'WordpressTabPage
        '
        Me.WordpressTabPage.Controls.Add(Me.WordpressGrid)
        Me.WordpressTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.WordpressTabPage.Name = "UltraTabPageControl4"
        Me.WordpressTabPage.Size = New System.Drawing.Size(839, 362)
        '
        'WordpressGrid
        '
        Me.WordpressGrid.ArribaAbajo = False
        Me.WordpressGrid.AsignarLayoutEdicion = True
        Me.WordpressGrid.AsignarLayoutLectura = False
        Me.WordpressGrid.BloquearEdicion = False
        Me.WordpressGrid.DataSource = Me.ServersBindingSource
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WordpressGrid.DisplayLayout.Appearance = Appearance21
        UltraGridColumn59.Header.VisiblePosition = 0
        UltraGridColumn60.Header.VisiblePosition = 1
        UltraGridColumn61.Header.VisiblePosition = 2
        UltraGridColumn62.Header.VisiblePosition = 3
        UltraGridColumn63.Header.VisiblePosition = 4
        UltraGridColumn64.Header.VisiblePosition = 5
        UltraGridColumn65.Header.VisiblePosition = 6
        UltraGridColumn66.Header.VisiblePosition = 7
        UltraGridColumn67.Header.VisiblePosition = 8
        UltraGridColumn68.Header.VisiblePosition = 9
        UltraGridColumn69.Header.VisiblePosition = 10
        UltraGridColumn70.Header.VisiblePosition = 11
        UltraGridColumn71.Header.VisiblePosition = 12
        UltraGridColumn72.Header.VisiblePosition = 13
        UltraGridColumn73.Header.VisiblePosition = 15
        UltraGridColumn74.Header.VisiblePosition = 16
        UltraGridColumn75.Header.VisiblePosition = 14
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75})
        UltraGridColumn76.Header.VisiblePosition = 0
        UltraGridColumn77.Header.VisiblePosition = 1
        UltraGridColumn78.Header.VisiblePosition = 2
        UltraGridColumn79.Header.VisiblePosition = 3
        UltraGridColumn80.Header.VisiblePosition = 4
        UltraGridColumn81.Header.VisiblePosition = 5
        UltraGridColumn82.Header.VisiblePosition = 6
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82})
        UltraGridColumn83.Header.VisiblePosition = 0
        UltraGridColumn84.Header.VisiblePosition = 1
        UltraGridColumn85.Header.VisiblePosition = 2
        UltraGridColumn86.Header.VisiblePosition = 3
        UltraGridColumn87.Header.VisiblePosition = 4
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87})
        Me.WordpressGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.WordpressGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.WordpressGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.WordpressGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.WordpressGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance22.ForeColor = System.Drawing.Color.Black
        Me.WordpressGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.WordpressGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.WordpressGrid.DisplayLayout.Override.FixedRowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.WordpressGrid.DisplayLayout.Override.HeaderAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.WordpressGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WordpressGrid.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WordpressGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook3.Appearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook3.ThumbAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook3.TrackAppearance = Appearance30
        Me.WordpressGrid.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.WordpressGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordpressGrid.Location = New System.Drawing.Point(6, 18)
        Me.WordpressGrid.Name = "GridWordpress"
        Me.WordpressGrid.Size = New System.Drawing.Size(820, 325)
        Me.WordpressGrid.TabIndex = 7
        '
        'RestApiTabPage
        '
        Me.RestApiTabPage.Controls.Add(Me.RestApiGrid)
        Me.RestApiTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.RestApiTabPage.Name = "UltraTabPageControl5"
        Me.RestApiTabPage.Size = New System.Drawing.Size(839, 362)
        '
        'RestApiGrid
        '
        Me.RestApiGrid.ArribaAbajo = False
        Me.RestApiGrid.AsignarLayoutEdicion = True
        Me.RestApiGrid.AsignarLayoutLectura = False
        Me.RestApiGrid.BloquearEdicion = False
        Me.RestApiGrid.DataSource = Me.ServersBindingSource
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestApiGrid.DisplayLayout.Appearance = Appearance31
        UltraGridColumn88.Header.VisiblePosition = 0
        UltraGridColumn89.Header.VisiblePosition = 1
        UltraGridColumn90.Header.VisiblePosition = 2
        UltraGridColumn91.Header.VisiblePosition = 3
        UltraGridColumn92.Header.VisiblePosition = 4
        UltraGridColumn93.Header.VisiblePosition = 5
        UltraGridColumn94.Header.VisiblePosition = 6
        UltraGridColumn95.Header.VisiblePosition = 7
        UltraGridColumn96.Header.VisiblePosition = 8
        UltraGridColumn97.Header.VisiblePosition = 9
        UltraGridColumn98.Header.VisiblePosition = 10
        UltraGridColumn99.Header.VisiblePosition = 11
        UltraGridColumn100.Header.VisiblePosition = 12
        UltraGridColumn101.Header.VisiblePosition = 13
        UltraGridColumn102.Header.VisiblePosition = 14
        UltraGridColumn103.Header.VisiblePosition = 15
        UltraGridColumn104.Header.VisiblePosition = 16
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104})
        UltraGridColumn105.Header.VisiblePosition = 0
        UltraGridColumn106.Header.VisiblePosition = 1
        UltraGridColumn107.Header.VisiblePosition = 2
        UltraGridColumn108.Header.VisiblePosition = 3
        UltraGridColumn109.Header.VisiblePosition = 4
        UltraGridColumn110.Header.VisiblePosition = 5
        UltraGridColumn111.Header.VisiblePosition = 6
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111})
        UltraGridColumn112.Header.VisiblePosition = 0
        UltraGridColumn113.Header.VisiblePosition = 1
        UltraGridColumn114.Header.VisiblePosition = 2
        UltraGridColumn115.Header.VisiblePosition = 3
        UltraGridColumn116.Header.VisiblePosition = 4
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116})
        Me.RestApiGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Me.RestApiGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.RestApiGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.RestApiGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RestApiGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance32.ForeColor = System.Drawing.Color.Black
        Me.RestApiGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.RestApiGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance33.BackColor = System.Drawing.Color.White
        Appearance33.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.RestApiGrid.DisplayLayout.Override.FixedRowAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.RestApiGrid.DisplayLayout.Override.HeaderAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.RestApiGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestApiGrid.DisplayLayout.Override.RowAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.RestApiGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance37
        Appearance38.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook4.Appearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook4.ThumbAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook4.TrackAppearance = Appearance40
        Me.RestApiGrid.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.RestApiGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestApiGrid.Location = New System.Drawing.Point(6, 18)
        Me.RestApiGrid.Name = "GridWebLinkRestApi"
        Me.RestApiGrid.Size = New System.Drawing.Size(817, 325)
        Me.RestApiGrid.TabIndex = 8
        '
        'SyleNexTabPage
        '
        Me.SyleNexTabPage.Controls.Add(Me.SyleNexGrid)
        Me.SyleNexTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.SyleNexTabPage.Name = "UltraTabPageControl6"
        Me.SyleNexTabPage.Size = New System.Drawing.Size(839, 362)
        '
        'SyleNexGrid
        '
        Me.SyleNexGrid.ArribaAbajo = False
        Me.SyleNexGrid.AsignarLayoutEdicion = True
        Me.SyleNexGrid.AsignarLayoutLectura = False
        Me.SyleNexGrid.BloquearEdicion = False
        Me.SyleNexGrid.DataSource = Me.ServersBindingSource
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SyleNexGrid.DisplayLayout.Appearance = Appearance41
        UltraGridColumn117.Header.VisiblePosition = 0
        UltraGridColumn118.Header.VisiblePosition = 1
        UltraGridColumn119.Header.VisiblePosition = 2
        UltraGridColumn120.Header.VisiblePosition = 3
        UltraGridColumn121.Header.VisiblePosition = 4
        UltraGridColumn122.Header.VisiblePosition = 5
        UltraGridColumn123.Header.VisiblePosition = 6
        UltraGridColumn124.Header.VisiblePosition = 7
        UltraGridColumn125.Header.VisiblePosition = 8
        UltraGridColumn126.Header.VisiblePosition = 9
        UltraGridColumn127.Header.VisiblePosition = 10
        UltraGridColumn128.Header.VisiblePosition = 11
        UltraGridColumn129.Header.VisiblePosition = 12
        UltraGridColumn130.Header.VisiblePosition = 13
        UltraGridColumn131.Header.VisiblePosition = 14
        UltraGridColumn132.Header.VisiblePosition = 15
        UltraGridColumn133.Header.VisiblePosition = 16
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133})
        UltraGridColumn134.Header.VisiblePosition = 0
        UltraGridColumn135.Header.VisiblePosition = 1
        UltraGridColumn136.Header.VisiblePosition = 2
        UltraGridColumn137.Header.VisiblePosition = 3
        UltraGridColumn138.Header.VisiblePosition = 4
        UltraGridColumn139.Header.VisiblePosition = 5
        UltraGridColumn140.Header.VisiblePosition = 6
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140})
        UltraGridColumn141.Header.VisiblePosition = 0
        UltraGridColumn142.Header.VisiblePosition = 1
        UltraGridColumn143.Header.VisiblePosition = 2
        UltraGridColumn144.Header.VisiblePosition = 3
        UltraGridColumn145.Header.VisiblePosition = 4
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145})
        Me.SyleNexGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.SyleNexGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.SyleNexGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.SyleNexGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SyleNexGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance42.ForeColor = System.Drawing.Color.Black
        Me.SyleNexGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance42
        Me.SyleNexGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance43.BackColor = System.Drawing.Color.White
        Appearance43.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SyleNexGrid.DisplayLayout.Override.FixedRowAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.Color.White
        Appearance44.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.SyleNexGrid.DisplayLayout.Override.HeaderAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.SyleNexGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SyleNexGrid.DisplayLayout.Override.RowAppearance = Appearance46
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SyleNexGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance47
        Appearance48.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook5.Appearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook5.ThumbAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook5.TrackAppearance = Appearance50
        Me.SyleNexGrid.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.SyleNexGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyleNexGrid.Location = New System.Drawing.Point(6, 18)
        Me.SyleNexGrid.Name = "GridSyleNex"
        Me.SyleNexGrid.Size = New System.Drawing.Size(817, 325)
        Me.SyleNexGrid.TabIndex = 9
        '
        'KitchenAlertsTabPage
        '
        Me.KitchenAlertsTabPage.Controls.Add(Me.KitchenAlertsGrid)
        Me.KitchenAlertsTabPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.KitchenAlertsTabPage.Name = "UltraTabPageControl7"
        Me.KitchenAlertsTabPage.Size = New System.Drawing.Size(839, 362)
        '
        'KitchenAlertsGrid
        '
        Me.KitchenAlertsGrid.ArribaAbajo = False
        Me.KitchenAlertsGrid.AsignarLayoutEdicion = True
        Me.KitchenAlertsGrid.AsignarLayoutLectura = False
        Me.KitchenAlertsGrid.BloquearEdicion = False
        Me.KitchenAlertsGrid.DataSource = Me.ServersBindingSource
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KitchenAlertsGrid.DisplayLayout.Appearance = Appearance51
        UltraGridColumn146.Header.VisiblePosition = 0
        UltraGridColumn147.Header.VisiblePosition = 1
        UltraGridColumn148.Header.VisiblePosition = 2
        UltraGridColumn149.Header.VisiblePosition = 3
        UltraGridColumn150.Header.VisiblePosition = 4
        UltraGridColumn151.Header.VisiblePosition = 5
        UltraGridColumn152.Header.VisiblePosition = 6
        UltraGridColumn153.Header.VisiblePosition = 7
        UltraGridColumn154.Header.VisiblePosition = 8
        UltraGridColumn155.Header.VisiblePosition = 9
        UltraGridColumn156.Header.VisiblePosition = 10
        UltraGridColumn157.Header.VisiblePosition = 11
        UltraGridColumn158.Header.VisiblePosition = 12
        UltraGridColumn159.Header.VisiblePosition = 13
        UltraGridColumn160.Header.VisiblePosition = 14
        UltraGridColumn161.Header.VisiblePosition = 15
        UltraGridColumn162.Header.VisiblePosition = 16
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162})
        UltraGridColumn163.Header.VisiblePosition = 0
        UltraGridColumn164.Header.VisiblePosition = 1
        UltraGridColumn165.Header.VisiblePosition = 2
        UltraGridColumn166.Header.VisiblePosition = 3
        UltraGridColumn167.Header.VisiblePosition = 4
        UltraGridColumn168.Header.VisiblePosition = 5
        UltraGridColumn169.Header.VisiblePosition = 6
        UltraGridBand17.Columns.AddRange(New Object() {UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169})
        UltraGridColumn170.Header.VisiblePosition = 0
        UltraGridColumn171.Header.VisiblePosition = 1
        UltraGridColumn172.Header.VisiblePosition = 2
        UltraGridColumn173.Header.VisiblePosition = 3
        UltraGridColumn174.Header.VisiblePosition = 4
        UltraGridBand18.Columns.AddRange(New Object() {UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174})
        Me.KitchenAlertsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Me.KitchenAlertsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand17)
        Me.KitchenAlertsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Me.KitchenAlertsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.KitchenAlertsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(138, Byte), Integer))
        Appearance52.ForeColor = System.Drawing.Color.Black
        Me.KitchenAlertsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.KitchenAlertsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Appearance53.BackColor = System.Drawing.Color.White
        Appearance53.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.KitchenAlertsGrid.DisplayLayout.Override.FixedRowAppearance = Appearance53
        Appearance54.BackColor = System.Drawing.Color.White
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.KitchenAlertsGrid.DisplayLayout.Override.HeaderAppearance = Appearance54
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.KitchenAlertsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KitchenAlertsGrid.DisplayLayout.Override.RowAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KitchenAlertsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance57
        Appearance58.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        ScrollBarLook6.Appearance = Appearance58
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(197, Byte), Integer))
        ScrollBarLook6.ThumbAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        ScrollBarLook6.TrackAppearance = Appearance60
        Me.KitchenAlertsGrid.DisplayLayout.ScrollBarLook = ScrollBarLook6
        Me.KitchenAlertsGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KitchenAlertsGrid.Location = New System.Drawing.Point(6, 18)
        Me.KitchenAlertsGrid.Name = "GridAvisosMonitorCocina"
        Me.KitchenAlertsGrid.Size = New System.Drawing.Size(817, 325)
        Me.KitchenAlertsGrid.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ServicesTabs)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(10, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(866, 540)
        Me.Panel1.TabIndex = 387
        '
        'ServicesTabs
        '
        Appearance61.BackColor = System.Drawing.Color.White
        Me.ServicesTabs.ActiveTabAppearance = Appearance61
        Me.ServicesTabs.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance62.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance62.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance62.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance62.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance62.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ServicesTabs.Appearance = Appearance62
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Appearance63.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance63.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance63.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance63.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ServicesTabs.ClientAreaAppearance = Appearance63
        Me.ServicesTabs.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ServicesTabs.Controls.Add(Me.UltraTabPageControl2)
        Me.ServicesTabs.Controls.Add(Me.UltraTabPageControl3)
        Me.ServicesTabs.Controls.Add(Me.WordpressTabPage)
        Me.ServicesTabs.Controls.Add(Me.RestApiTabPage)
        Me.ServicesTabs.Controls.Add(Me.SyleNexTabPage)
        Me.ServicesTabs.Controls.Add(Me.KitchenAlertsTabPage)
        Me.ServicesTabs.Location = New System.Drawing.Point(8, 134)
        Me.ServicesTabs.Name = "TellaNoPestanyaServicios"
        Me.ServicesTabs.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ServicesTabs.Size = New System.Drawing.Size(843, 388)
        Me.ServicesTabs.TabIndex = 33
        UltraTab1.Key = "GridBackOffice"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Backoffice Web"
        UltraTab2.Key = "GridSinqro"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Sinqro"
        UltraTab3.Key = "GridWordpress"
        UltraTab3.TabPage = Me.WordpressTabPage
        UltraTab3.Text = "Wordpress"
        UltraTab4.Key = "GridWebLinkRestApi"
        UltraTab4.TabPage = Me.RestApiTabPage
        UltraTab4.Text = "WebLinkRestApi"
        UltraTab5.Key = "GridSyleNex"
        UltraTab5.TabPage = Me.SyleNexTabPage
        UltraTab5.Text = "Customer and Food"
        UltraTab6.Key = "GridAvisosCocina"
        UltraTab6.TabPage = Me.KitchenAlertsTabPage
        UltraTab6.Text = "Avisos Monitor Cocina"
        Me.ServicesTabs.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.ServicesTabs.TabStop = False
        Me.ServicesTabs.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(839, 362)
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.IP_ServidorMensajes)
        Me.GroupBox1.Controls.Add(Me.ActivoLabel)
        Me.GroupBox1.Controls.Add(Me.Activo)
        Me.GroupBox1.Controls.Add(Me.TerminalLinkLabel)
        Me.GroupBox1.Controls.Add(Me.BuscarTerminal)
        Me.GroupBox1.Controls.Add(Me.Terminal)
        Me.GroupBox1.Controls.Add(Me.LblTerminal)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(843, 100)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(337, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 15)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "(Opcional) IP Servidor Mensajes"
        '
        'IP_ServidorMensajes
        '
        Me.IP_ServidorMensajes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "IP_ServidorMensajes", True))
        Me.IP_ServidorMensajes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP_ServidorMensajes.Location = New System.Drawing.Point(541, 59)
        Me.IP_ServidorMensajes.Name = "IP_ServidorMensajes"
        Me.IP_ServidorMensajes.Size = New System.Drawing.Size(153, 22)
        Me.IP_ServidorMensajes.TabIndex = 92
        '
        'ActivoLabel
        '
        Me.ActivoLabel.AutoSize = True
        Me.ActivoLabel.ForeColor = System.Drawing.Color.Black
        Me.ActivoLabel.Location = New System.Drawing.Point(76, 63)
        Me.ActivoLabel.Name = "ActivoLabel"
        Me.ActivoLabel.Size = New System.Drawing.Size(42, 15)
        Me.ActivoLabel.TabIndex = 83
        Me.ActivoLabel.Text = "Activo"
        '
        'Activo
        '
        Appearance64.BackColorDisabled = System.Drawing.Color.Transparent
        Me.Activo.Appearance = Appearance64
        Me.Activo.BackColor = System.Drawing.Color.Transparent
        Me.Activo.BitAsociado = 0
        Me.Activo.BloquearEdicion = False
        Me.Activo.DataBindings.Add(New System.Windows.Forms.Binding("CheckedValue", Me.ConfigBindingSource, "Activo", True))
        Me.Activo.Location = New System.Drawing.Point(162, 60)
        Me.Activo.Name = "Activo"
        Me.Activo.Size = New System.Drawing.Size(28, 20)
        Me.Activo.TabIndex = 84
        '
        'TerminalLinkLabel
        '
        Me.TerminalLinkLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TerminalLinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TerminalLinkLabel.Cfg01_ControlEnlace = Nothing
        Me.TerminalLinkLabel.cfg02_TablaLectura = Nothing
        Me.TerminalLinkLabel.cfg03_ColumnaLectura = Nothing
        Me.TerminalLinkLabel.cfg04_ColumnaMostrar = Nothing
        Me.TerminalLinkLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalLinkLabel.Location = New System.Drawing.Point(331, 17)
        Me.TerminalLinkLabel.Name = "LAsociadoTerminal"
        Me.TerminalLinkLabel.Size = New System.Drawing.Size(433, 20)
        Me.TerminalLinkLabel.TabIndex = 82
        Me.TerminalLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TerminalLinkLabel.UseMnemonic = False
        '
        'BuscarTerminal
        '
        Me.BuscarTerminal.CausesValidation = False
        Me.BuscarTerminal.Cfg01_ControlEnlace = Nothing
        Me.BuscarTerminal.Cfg02_TablaSQL = Nothing
        Me.BuscarTerminal.Cfg03_ColumnasSQL = "*"
        Me.BuscarTerminal.Cfg04_WhereSQL = ""
        Me.BuscarTerminal.Cfg05_OrderBySQL = ""
        Me.BuscarTerminal.Cfg06_Enlazado_A_Clave = False
        Me.BuscarTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuscarTerminal.Location = New System.Drawing.Point(290, 17)
        Me.BuscarTerminal.Name = "BuscarTerminal"
        Me.BuscarTerminal.Size = New System.Drawing.Size(35, 20)
        Me.BuscarTerminal.TabIndex = 80
        Me.BuscarTerminal.TabStop = False
        Me.BuscarTerminal.Text = "..."
        Me.BuscarTerminal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BuscarTerminal.UseVisualStyleBackColor = True
        '
        'Terminal
        '
        Me.Terminal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ConfigBindingSource, "Terminal", True))
        Me.Terminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Terminal.Location = New System.Drawing.Point(208, 17)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Size = New System.Drawing.Size(80, 21)
        Me.Terminal.TabIndex = 0
        Me.Terminal.Value = Nothing
        '
        'LblTerminal
        '
        Me.LblTerminal.AutoSize = True
        Me.LblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.LblTerminal.Location = New System.Drawing.Point(76, 20)
        Me.LblTerminal.Name = "LblTerminal"
        Me.LblTerminal.Size = New System.Drawing.Size(104, 15)
        Me.LblTerminal.TabIndex = 0
        Me.LblTerminal.Text = "Número Terminal"
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataSource = Me.ServersBindingSource
        '
        'CommandsBindingSource
        '
        Me.CommandsBindingSource.DataSource = Me.UsersBindingSource
        '
        'BottomToolStrip
        '
        Me.BottomToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.BottomToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BottomToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BottomToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WordpressConfigButton})
        Me.BottomToolStrip.Location = New System.Drawing.Point(0, 625)
        Me.BottomToolStrip.Name = "ToolStrip1"
        Me.BottomToolStrip.PaletaColor = CapaUtil.ToolStripRENVEREL.EnumPaletaColores.PorDefecto
        Me.BottomToolStrip.Size = New System.Drawing.Size(888, 25)
        Me.BottomToolStrip.TabIndex = 388
        Me.BottomToolStrip.Text = "ToolStrip1"
        '
        'WordpressConfigButton
        '
        Me.WordpressConfigButton.Image = My.Resources.Resources.Image50
        Me.WordpressConfigButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.WordpressConfigButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WordpressConfigButton.Name = "CnfigSalidaWordpress"
        Me.WordpressConfigButton.Size = New System.Drawing.Size(215, 22)
        Me.WordpressConfigButton.Text = "Configuración Adicional Wordpress"
        '
        'ConfigWebServiceForm
        '
        Me.ClientSize = New System.Drawing.Size(888, 650)
        Me.Name = "FormConfigWebService"
        Me.PanelPpal.ResumeLayout(False)
        Me.PanelPpal.PerformLayout()
        CType(Me.ServersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.BackOfficeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.SinqroGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WordpressTabPage.ResumeLayout(False)
        CType(Me.WordpressGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RestApiTabPage.ResumeLayout(False)
        CType(Me.RestApiGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SyleNexTabPage.ResumeLayout(False)
        CType(Me.SyleNexGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KitchenAlertsTabPage.ResumeLayout(False)
        CType(Me.KitchenAlertsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.ServicesTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicesTabs.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.IP_ServidorMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomToolStrip.ResumeLayout(False)
        Me.BottomToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ServicesTabs As CapaUtil.TellaNoPestanya
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents IP_ServidorMensajes As CapaUtil.TellaNoEditorTexto
    Friend WithEvents ActivoLabel As System.Windows.Forms.Label
    Friend WithEvents Activo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents TerminalLinkLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents BuscarTerminal As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Terminal As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents LblTerminal As System.Windows.Forms.Label
    Friend WithEvents BackOfficeGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SinqroGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigWebService
    Friend WithEvents ServersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommandsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WordpressTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents WordpressGrid As CapaUtil.TellaNoGrid
    Friend WithEvents RestApiTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RestApiGrid As CapaUtil.TellaNoGrid
    Friend WithEvents BottomToolStrip As CapaUtil.TellaNoToolStrip
    Friend WithEvents WordpressConfigButton As ToolStripButton
    Friend WithEvents SyleNexTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SyleNexGrid As CapaUtil.TellaNoGrid
    Friend WithEvents KitchenAlertsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents KitchenAlertsGrid As CapaUtil.TellaNoGrid
End Class
