' A Windows Forms tool that connects to a SQL Server instance and runs maintenance commands on its
' databases, plus a set of Windows checks (firewall ports, listening ports, hosts, IPs, regional
' settings, backup drafts, TLS 1.2). The form builds its own connection, a ConexionSQL aimed at
' the master database, and keeps it in Conex; the database panel stays disabled until that
' connection succeeds, so every database command runs with a connection in place. Choosing an
' option in chk_utils reshapes the three parameter rows, and the accept button then validates
' those fields and hands them to the matching zClsHerramientasSQL method. Those methods return an
' empty string on success and an error text otherwise, which the form shows with a translated
' prefix. Mensaje_proceso and Ocultar_proceso bracket the longer operations to show a status label
' and hide the exit and connect buttons.
Imports System.ComponentModel
Imports System.Net.NetworkInformation
Imports System.Security
Imports System.Text.RegularExpressions
Imports CapaUtil
Imports Microsoft.Win32
Imports Traducs

''' <summary>
''' Every visible text comes from Traduc by numeric key, and all database work is delegated to the
''' shared Herramienta instance.
''' </summary>
Public Class FormHerramientasSQL
    ''' <summary>
    ''' Mode passed to Herramienta.ComprobarEstadoPuerto: Btn_listen_Click sends abrir and
    ''' Btn_open_Click sends conectar.
    ''' </summary>
    Enum ComPrt As Integer
        conectar
        abrir
    End Enum
    ''' <summary>
    ''' Each value doubles as the index of its option in chk_utils: TraducirFormulario,
    ''' Chk_utils_ValueChanged and Btn_util1_Click all read chk_utils.Items or CheckedIndex with
    ''' these values, so the enum order must match the item order in the designer.
    ''' </summary>
    Enum ComandosBaseDatos As Integer
        Copiar
        Renombrar
        Eliminar
        Restaurar_bak
        Restaurar_mdf
        Obtener_info
        Resetear_passwords_UsuariosBDP
        Reducir_log
        Reindexar
        EjecutarConsulta
        GenerarUsuarioLectura
    End Enum

#Region "Declaraciones"

    ''' <summary>
    ''' Declared WithEvents so Herramienta_Estado_Copia receives the Estado_Copia progress messages
    ''' while a long operation runs.
    ''' </summary>
    Private WithEvents Herramienta As New zClsHerramientasSQL
    Private ReadOnly CLAVE_Crystal As String = ""
    ''' <summary>
    ''' False means the copies button lists backup drafts; Rellenar_grid sets it to True once rows
    ''' exist, after which the same button deletes the selected rows.
    ''' </summary>
    Private Borrar_CPS As Boolean = False
    ''' <summary>
    ''' Stays Nothing until Btn_conectar_Click builds it; all database commands sit in
    ''' PanelUtiliaddesBD, which is enabled only after a successful connection, so they always find
    ''' it set.
    ''' </summary>
    Private Conex As CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL
    ''' <summary>
    ''' Master connection string taken from Conex and passed to most Herramienta calls; reading it
    ''' before a connection exists would dereference Nothing.
    ''' </summary>
    Private ReadOnly Property cad_conex As String
        Get
            Return Conex.CadenaConexionMaster()
        End Get
    End Property

#End Region

#Region "Inicialización"
    ''' <summary>
    ''' Translation runs right after InitializeComponent so every control and chk_utils item already
    ''' exists when its text is replaced.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.Icon = My.Resources.hsql
        TraducirFormulario()
    End Sub
    ''' <summary>
    ''' On load the form is collapsed to its basic size and the firewall port boxes receive their
    ''' default values.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Inicializar_controles()
        Inicializar_puertos_firewall()
    End Sub

    ''' <summary>
    ''' Starts the form collapsed and the database panel locked; the panel unlocks in
    ''' Btn_conectar_Click, and the firewall port boxes unlock in
    ''' Chk_opavan_firewall_CheckedChanged.
    ''' </summary>
    Private Sub Inicializar_controles()
        ' Removes the part of PanelPpal from the top of gp_conex downwards: with a panel 500 high
        ' and gp_conex at Y 380, the form shrinks by 120, hiding the advanced connection options.
        Me.Height -= PanelPpal.Height - gp_conex.Location.Y
        lbl_proceso.Visible = False
        PanelUtiliaddesBD.Enabled = False
        txt_puertoWCF.Enabled = False
        txt_sqlServer.Enabled = False
        txt_sqlBrowser.Enabled = False
    End Sub

    ''' <summary>
    ''' Default ports for the firewall rules; Chk_opavan_firewall_CheckedChanged calls this again to
    ''' undo edits when advanced options are turned off.
    ''' </summary>
    Private Sub Inicializar_puertos_firewall()
        txt_sqlServer.Text = "60011"
        txt_sqlBrowser.Text = "1434"
        txt_puertoWCF.Text = "9011"
    End Sub

#End Region

#Region "BaseDatos"

    ''' <summary>
    ''' Reshapes the parameter area for the chosen command: first resets the settings that some
    ''' modes change, then each case sets the visibility of the three parameter rows and their
    ''' browse buttons, their labels, and the accept button text, taken from the chosen item's own
    ''' display text.
    ''' </summary>
    Private Sub Chk_utils_ValueChanged(sender As Object, e As EventArgs) Handles chk_utils.ValueChanged
        ComandoBD_NombreBDLabel.Visible = True
        BasesDeDatosParamCombo.Visible = True
        'Limpiar
        Param1ComandosBD_TextBox.Text = ""
        Param2ComandosBD_TextBox.Text = ""
        ' Obtener_info turns Param1 into a 420 by 122 multiline box and GenerarUsuarioLectura
        ' masks Param1 and Param2; these resets stop that layout or masking from carrying over
        ' into the next mode.
        Param1ComandosBD_TextBox.Multiline = False
        Param1ComandosBD_TextBox.Enabled = True
        Param1ComandosBD_TextBox.Width = 221
        Param1ComandosBD_TextBox.Height = 22
        Param1ComandosBD_TextBox.PasswordChar = ""
        Param2ComandosBD_TextBox.PasswordChar = ""
        Param3ComandosBD_TextBox.Text = ""

        ' The cases do not all set the same properties, so state that is not reset above (label
        ' texts, Param2 browse Enabled) keeps whatever the previous mode left.
        Select Case CType(chk_utils.Value, ComandosBaseDatos)
            Case ComandosBaseDatos.Copiar
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1ComandosBD_Label.Text = Traduc(11655) 'Nombre del Fichero 
                Param1BusquedaComandosBD_Boton.Visible = True
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                ' Reuses the option's translated text as the button caption so the button names
                ' the action it will run.
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Copiar).DisplayText


            Case ComandosBaseDatos.Renombrar
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1ComandosBD_Label.Text = Traduc(11656) 'Nombre Fichero
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Renombrar).DisplayText

            Case ComandosBaseDatos.Eliminar
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = False
                Param1ComandosBD_TextBox.Visible = False
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Eliminar).DisplayText

            Case ComandosBaseDatos.Restaurar_bak
                ' Restore modes create a new database, so the existing-database combo is disabled
                ' and the name comes from the parameter fields instead.
                BasesDeDatosParamCombo.Enabled = False
                Param1ComandosBD_Label.Text = Traduc(11657) 'Nombre Fichero bak
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1BusquedaComandosBD_Boton.Visible = True
                Param2ComandosBD_Label.Visible = True
                Param2ComandosBD_Label.Text = Traduc(11658) 'Nombre carpeta mdf y ldf
                Param2ComandosBD_TextBox.Visible = True
                Param2BusquedaComandosBD_Boton.Visible = True
                Param2BusquedaComandosBD_Boton.Enabled = True
                Param3ComandosBD_Label.Visible = True
                Param3ComandosBD_TextBox.Visible = True
                Param3ComandosBD_Label.Text = Traduc(11659) 'Nuevo nombre para la BDP
                Param3ComandosBD_TextBox.Text = ""
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Restaurar_bak).DisplayText

            Case ComandosBaseDatos.Restaurar_mdf
                BasesDeDatosParamCombo.Enabled = False
                Param1ComandosBD_Label.Text = Traduc(11660) 'Nombre Fichero mdf
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1BusquedaComandosBD_Boton.Visible = True
                Param2ComandosBD_Label.Visible = True
                Param2ComandosBD_TextBox.Visible = True
                Param2BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Text = Traduc(11659) 'Nuevo nombre para la BDP
                Param2ComandosBD_TextBox.Text = ""
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Restaurar_mdf).DisplayText

            Case ComandosBaseDatos.Obtener_info
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Text = Traduc(2198)
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                ' Here Param1 is an output area: Btn_aceptar_Click writes the database details
                ' into it after a successful query.
                Param1ComandosBD_TextBox.Multiline = True
                Param1ComandosBD_TextBox.Enabled = True
                Param1ComandosBD_TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
                Param1ComandosBD_TextBox.Width = 420
                Param1ComandosBD_TextBox.Height = 122
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Enabled = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Obtener_info).DisplayText

            Case ComandosBaseDatos.Resetear_passwords_UsuariosBDP
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = False
                Param1ComandosBD_TextBox.Visible = False
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Resetear_passwords_UsuariosBDP).DisplayText

            Case ComandosBaseDatos.Reducir_log
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1ComandosBD_Label.Text = Traduc(11661) ' "Porcentaje de Reducción"
                ' Preset to 1 so the reduction field is never empty; Btn_aceptar_Click rejects
                ' non-digit text and silently skips a value of 0.
                Param1ComandosBD_TextBox.Text = "1"
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = True
                Param3ComandosBD_Label.Text = Traduc(11662) '"Hacer copia de seguridad SI/NO"
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Reducir_log).DisplayText

            Case ComandosBaseDatos.Reindexar
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = False
                Param1ComandosBD_TextBox.Visible = False
                Param1BusquedaComandosBD_Boton.Visible = False
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.Reindexar).DisplayText

            Case ComandosBaseDatos.EjecutarConsulta
                BasesDeDatosParamCombo.Enabled = True
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                Param1ComandosBD_Label.Text = Traduc(11663) 'Fichero de la consulta
                Param1BusquedaComandosBD_Boton.Visible = True
                Param2ComandosBD_Label.Visible = False
                Param2ComandosBD_TextBox.Visible = False
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.EjecutarConsulta).DisplayText

            Case ComandosBaseDatos.GenerarUsuarioLectura
                BasesDeDatosParamCombo.Enabled = False
                Param1BusquedaComandosBD_Boton.Visible = False
                Param1ComandosBD_Label.Text = Traduc(940)
                Param1ComandosBD_Label.Visible = True
                Param1ComandosBD_TextBox.Visible = True
                ' Param1 and Param2 hold the same password typed twice; Btn_aceptar_Click requires
                ' both to match before creating the user.
                Param1ComandosBD_TextBox.PasswordChar = "*"
                Param2ComandosBD_TextBox.Visible = True
                Param2ComandosBD_TextBox.PasswordChar = "*"
                Param2ComandosBD_Label.Visible = True
                Param2ComandosBD_Label.Text = Traduc(14159)
                Param2BusquedaComandosBD_Boton.Visible = False
                Param3ComandosBD_Label.Visible = False
                Param3ComandosBD_TextBox.Visible = False
                AceptarComandoBDButton.Text = chk_utils.Items(ComandosBaseDatos.GenerarUsuarioLectura).DisplayText

        End Select
    End Sub

    ''' <summary>
    ''' Runs the command chosen in chk_utils. Each case validates its fields, shows one message per
    ''' failed check, calls the matching Herramienta method and reports its result, where an empty
    ''' string means success. Exit Select jumps to the line after End Select, so Ocultar_proceso
    ''' runs on every path out of the Select.
    ''' </summary>
    Private Sub Btn_aceptar_Click(sender As Object, e As EventArgs) Handles AceptarComandoBDButton.Click
        ' Shows the status label with empty text and hides the exit and connect buttons while the
        ' command runs.
        Mensaje_proceso("")
        Select Case CType(chk_utils.Value, ComandosBaseDatos)
            Case ComandosBaseDatos.Copiar
                Dim fallo As Boolean = False
                ' Suffix of a dash followed by the current date and time in yyyyMMdd-HHmmss form;
                ' the copy is named after the source database with this suffix, so repeated copies
                ' get distinct names.
                Dim add_nombre As String = "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    fallo = True
                End If

                ' Both checks run before deciding, so an invalid name and a missing folder produce
                ' two messages; the fields are cleared afterwards whether or not the copy ran.
                If My.Computer.FileSystem.DirectoryExists(Param1ComandosBD_TextBox.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11665), MessageBoxIcon.Information)
                    fallo = True
                End If

                If fallo = False Then
                    Dim result = Herramienta.CopiarBD(BasesDeDatosParamCombo.Text, cad_conex, Param1ComandosBD_TextBox.Text, BasesDeDatosParamCombo.Text & add_nombre)
                    If result = "" Then
                        zInterCU.MessageBoxOk(Traduc(11666), MessageBoxIcon.Information)
                    Else
                        zInterCU.MessageBoxOk(Traduc(11667) & result, MessageBoxIcon.Error)
                    End If
                End If

                Param1ComandosBD_TextBox.Text = ""
                BasesDeDatosParamCombo.Text = ""

            Case ComandosBaseDatos.Renombrar
                Dim fallo As Boolean = False
                Dim add_nombre As String = "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss")
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    fallo = True
                End If

                ' An empty new name defaults to the current name plus the timestamp suffix;
                ' because dashes and digits are allowed by Comprobar_nombre_fichero, that default
                ' passes the check below whenever the current name does.
                If Param1ComandosBD_TextBox.Text = "" Then Param1ComandosBD_TextBox.Text = BasesDeDatosParamCombo.Text & add_nombre

                If Comprobar_nombre_fichero(Param1ComandosBD_TextBox.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11668), MessageBoxIcon.Information)
                    fallo = True
                End If
                If fallo = False Then
                    Dim result = Herramienta.RenombrarBD_ADMIN(BasesDeDatosParamCombo.Text, cad_conex, Param1ComandosBD_TextBox.Text)

                    If result = "" Then
                        zInterCU.MessageBoxOk(Traduc(11669), MessageBoxIcon.Information)
                    Else
                        zInterCU.MessageBoxOk(Traduc(11670) & result, MessageBoxIcon.Error)
                    End If
                End If
                Param1ComandosBD_TextBox.Text = ""
                BasesDeDatosParamCombo.Text = ""

            Case ComandosBaseDatos.Eliminar
                ' Destructive commands first ask for confirmation through
                ' FormAtencion.Atencion_panico; only Cancel aborts, so any other result goes
                ' ahead.
                If FormAtencion.Atencion_panico <> DialogResult.Cancel Then
                    If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                        zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    Else
                        Dim result = Herramienta.EliminarBD(BasesDeDatosParamCombo.Text, cad_conex)
                        If result = "" Then
                            ' The third argument 64 is the numeric value of
                            ' MessageBoxIcon.Information.
                            zInterCU.MessageBoxOk(Traduc(11671), , 64)
                        Else
                            zInterCU.MessageBoxOk(Traduc(11672) & result, MessageBoxIcon.Error)
                        End If
                    End If
                    BasesDeDatosParamCombo.Text = ""
                End If

            Case ComandosBaseDatos.Restaurar_bak
                If FormAtencion.Atencion_panico <> DialogResult.Cancel Then
                    Dim fallo As Boolean = False
                    ' EndsWith here is case-sensitive, so only a file name ending in lowercase
                    ' .bak is accepted.
                    If Not Param1ComandosBD_TextBox.Text.EndsWith(".bak") Then
                        zInterCU.MessageBoxOk(Traduc(11673), MessageBoxIcon.Information)
                        fallo = True
                    End If
                    ' Param2 is the folder where the restored data and log files will go; it must
                    ' be filled and must exist.
                    If Param2ComandosBD_TextBox.Text = "" OrElse My.Computer.FileSystem.DirectoryExists(Param2ComandosBD_TextBox.Text) = False Then
                        zInterCU.MessageBoxOk(Traduc(11674), MessageBoxIcon.Information)
                        fallo = True
                    End If
                    If Comprobar_nombre_fichero(Param3ComandosBD_TextBox.Text) = False Then
                        zInterCU.MessageBoxOk(Traduc(11675), MessageBoxIcon.Information)
                        fallo = True
                    End If

                    If fallo = False Then
                        Dim result = Herramienta.RestaurarBD(Param1ComandosBD_TextBox.Text, Param2ComandosBD_TextBox.Text, cad_conex, Param3ComandosBD_TextBox.Text)
                        If result = "" Then
                            zInterCU.MessageBoxOk(Traduc(11676), MessageBoxIcon.Information)
                        Else
                            zInterCU.MessageBoxOk(Traduc(11677) & result, MessageBoxIcon.Error)
                        End If
                    End If
                    Param1ComandosBD_TextBox.Text = ""
                    Param2ComandosBD_TextBox.Text = ""
                    Param3ComandosBD_TextBox.Text = ""
                End If
            Case ComandosBaseDatos.Restaurar_mdf
                If FormAtencion.Atencion_panico <> DialogResult.Cancel Then
                    Dim fallo As Boolean = False
                    If Not Param1ComandosBD_TextBox.Text.EndsWith(".mdf") Then
                        zInterCU.MessageBoxOk(Traduc(11678), MessageBoxIcon.Information)
                        fallo = True
                    End If
                    ' Unlike the .bak restore, the new name is optional here and is validated only
                    ' when typed.
                    If Param2ComandosBD_TextBox.Text <> "" AndAlso Comprobar_nombre_fichero(Param2ComandosBD_TextBox.Text) = False Then
                        zInterCU.MessageBoxOk(Traduc(11675), MessageBoxIcon.Information)
                        fallo = True
                    End If
                    If fallo = False Then
                        ' The new database takes the typed new name or, when it is empty, the
                        ' file name without ".mdf", so "D:\Datos\Empresa.mdf" becomes "Empresa".
                        ' Replace removes every ".mdf" in the name, not only the last one.
                        Dim A_Nom_bdp_Nueva As String = My.Computer.FileSystem.GetName(Param1ComandosBD_TextBox.Text).Replace(".mdf", "")
                        If Param2ComandosBD_TextBox.Text <> "" Then A_Nom_bdp_Nueva = Param2ComandosBD_TextBox.Text
                        Dim resultado = Herramienta.RestaurarBD_mdf(cad_conex, A_Nom_bdp_Nueva, Param1ComandosBD_TextBox.Text)
                        If resultado = "" Then
                            zInterCU.MessageBoxOk(Traduc(11676), MessageBoxIcon.Information)
                        Else
                            zInterCU.MessageBoxOk(Traduc(11677) & resultado, MessageBoxIcon.Error)
                        End If
                    End If
                    Param1ComandosBD_TextBox.Text = ""
                End If
            Case ComandosBaseDatos.Obtener_info
                Dim fallo As Boolean = False

                ' Five slots, indexes 0 to 4, filled by Obtener_InfoBD through the argument; only
                ' indexes 0 to 3 are shown below.
                Dim variables(4) As String
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    fallo = True
                End If
                If fallo = False Then
                    ' Called on the class rather than on Herramienta, and reads the database
                    ' details into variables; on success the multiline Param1 box is filled with
                    ' the file path followed by three translated lines.
                    Dim result = zClsHerramientasSQL.Obtener_InfoBD(BasesDeDatosParamCombo.Text, cad_conex, variables)
                    If result = "" Then
                        Param1ComandosBD_Label.Text = Traduc(2198) & BasesDeDatosParamCombo.Text
                        Param1ComandosBD_TextBox.Text = String.Format("Ruta .mdf: {0}", variables(0))
                        Param1ComandosBD_TextBox.Text &= vbNewLine & vbNewLine & String.Format(Traduc(11679), variables(1))
                        Param1ComandosBD_TextBox.Text &= vbNewLine & vbNewLine & String.Format(Traduc(11680), variables(2))
                        Param1ComandosBD_TextBox.Text &= vbNewLine & vbNewLine & String.Format(Traduc(11681), variables(3))
                    Else
                        zInterCU.MessageBoxOk(Traduc(11682) & result, MessageBoxIcon.Information)
                    End If
                End If
                BasesDeDatosParamCombo.Text = ""

            Case ComandosBaseDatos.Resetear_passwords_UsuariosBDP
                ' A one-item list naming PasswordsDisco is passed to Borrar_RegistrosBD together
                ' with the chosen database.
                Dim lista As New List(Of String) From {"PasswordsDisco"}
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                Else
                    Dim result = Herramienta.Borrar_RegistrosBD(cad_conex, BasesDeDatosParamCombo.Text, lista)
                    If result = "" Then
                        zInterCU.MessageBoxOk(Traduc(11683), MessageBoxIcon.Information)
                    Else
                        zInterCU.MessageBoxOk(Traduc(11684) & result, MessageBoxIcon.Error)
                    End If
                End If

            Case ComandosBaseDatos.Reducir_log
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    Exit Select
                End If

                ' Comprobar_numeros accepts only digits, so signs, decimals and spaces are
                ' rejected before the conversion to Integer below.
                If Comprobar_numeros(Param1ComandosBD_TextBox.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11685)) '"El porcentaje sólo puede ser un número
                    Exit Select
                End If
                ' A percentage of 0 ends the command with no message and no call.
                If CType(Param1ComandosBD_TextBox.Text, Integer) = 0 Then Exit Select
                Dim dif_kbs = Herramienta.Reducir_Log(BasesDeDatosParamCombo.Text, cad_conex, Param1ComandosBD_TextBox.Text)
                If dif_kbs = "" Then
                    zInterCU.MessageBoxOk(Traduc(11687), MessageBoxIcon.Information) '"Proceso concluido. Se han liberado 
                Else
                    zInterCU.MessageBoxOk(Traduc(11689) & dif_kbs, MessageBoxIcon.Error)
                End If
            Case ComandosBaseDatos.Reindexar
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    Exit Select
                End If

                ' The Reindexar option runs Herramienta.CheckDB on the chosen database; its
                ' messages are fixed Spanish texts rather than Traduc keys.
                Dim result = Herramienta.CheckDB(BasesDeDatosParamCombo.Text, cad_conex)
                If result = "" Then
                    zInterCU.MessageBoxOk("Proceso Concluido", MessageBoxIcon.Information)
                Else
                    zInterCU.MessageBoxOk("Error: " & result, MessageBoxIcon.Error)
                End If
            Case ComandosBaseDatos.EjecutarConsulta
                If Comprobar_nombre_fichero(BasesDeDatosParamCombo.Text) = False Then
                    zInterCU.MessageBoxOk(Traduc(11664), MessageBoxIcon.Information)
                    Exit Select
                End If
                ' Param1 holds the path of a query file, usually picked with the browse button and
                ' the filter set in Btn_util1_Click.
                Dim ficheroConsulta As String
                ficheroConsulta = Param1ComandosBD_TextBox.Text
                'verificar el fichero de la consulta
                If IO.File.Exists(ficheroConsulta) = False Then
                    zInterCU.MessageBoxOk(Traduc(11691), MessageBoxIcon.Information)
                    Exit Select
                End If
                'leer el fichero

                Dim consulta_sql As String = ""
                ' A read failure shows a translated message and ends the command without further
                ' calls.
                Try
                    consulta_sql = My.Computer.FileSystem.ReadAllText(ficheroConsulta)
                Catch ex As Exception
                    zInterCU.MessageBoxOk(Traduc(6517))
                    Exit Select
                End Try

                Dim consultasql As CapaUtil.JWTConsultaSQL

                'decodificamos
                'la clase jwt
                Try
                    ' The file text is decoded as a JWT into a JWTConsultaSQL; a decode failure
                    ' throws and is reported by the Catch below with the exception message.
                    consultasql = (New CapaUtil.JWTHerramientasSQL(Of CapaUtil.JWTConsultaSQL)).Decode(consulta_sql)

                    ' The question defaults to the second button, so pressing Enter does not run
                    ' the query; anything other than Yes stops here.
                    If zInterCU.MessageBoxQuestion($"¿Quiere ejecutar la consulta '{consultasql.descripcion}'", MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                        Exit Select
                    End If
                    ' The decoded query object, not the raw file text, is passed to Herramienta
                    ' together with the chosen database and the master connection string.
                    Dim resultadoEjecucion As String = Herramienta.EjecutarConsulta(BasesDeDatosParamCombo.Text, cad_conex, consultasql)
                    If resultadoEjecucion <> "" Then
                        zInterCU.MessageBoxOk("Error al ejecutar consulta: " & resultadoEjecucion)
                        Exit Select
                    End If
                    zInterCU.MessageBoxOk("Consulta ejecutada correctamente")
                Catch ex As Exception
                    zInterCU.MessageBoxOk("Error: " & ex.Message)
                    Exit Select
                End Try

            Case ComandosBaseDatos.GenerarUsuarioLectura
                ' This command ignores the database combo and passes the whole Conex object to
                ' Herramienta instead of the master connection string.
                If String.IsNullOrEmpty(Param1ComandosBD_TextBox.Text) Then
                    zInterCU.MessageBoxOk(Traduc(14161), MessageBoxIcon.Information)
                    Exit Select
                End If
                ' Both boxes are masked, so the typed password is confirmed by requiring the
                ' second entry to match the first exactly.
                If Param1ComandosBD_TextBox.Text <> Param2ComandosBD_TextBox.Text Then
                    zInterCU.MessageBoxOk(Traduc(14162), MessageBoxIcon.Information)
                    Exit Select
                End If

                'Para generar el usuario de logreader en una bbdd
                Dim resultado = Herramienta.GenerarUsuarioLectura(Param1ComandosBD_TextBox.Text, Conex)
                If resultado = "" Then
                    zInterCU.MessageBoxOk(Traduc(14163), MessageBoxIcon.Information)
                Else
                    zInterCU.MessageBoxOk(Traduc(14164) & resultado, MessageBoxIcon.Error)
                End If

        End Select
        ' Restores the exit and connect buttons and hides the status label once the command has
        ' finished.
        Ocultar_proceso()
    End Sub

    ''' <summary>
    ''' Fills Param1 from a dialog chosen by the current option: a folder for Copiar, a file for the
    ''' others. CheckedIndex is compared to enum values, which relies on item order matching the
    ''' enum.
    ''' </summary>
    Private Sub Btn_util1_Click(sender As Object, e As EventArgs) Handles Param1BusquedaComandosBD_Boton.Click
        ' Options without a case here leave the click without effect.
        Select Case chk_utils.CheckedIndex
            Case ComandosBaseDatos.Copiar
                If Me.FBD_directorio.ShowDialog = DialogResult.OK Then Me.Param1ComandosBD_TextBox.Text = Me.FBD_directorio.SelectedPath
            Case ComandosBaseDatos.Restaurar_bak
                Me.OFD_fichero.Filter = "Backup SQL|*.bak"
                If Me.OFD_fichero.ShowDialog = DialogResult.OK Then Me.Param1ComandosBD_TextBox.Text = Me.OFD_fichero.FileName
            Case ComandosBaseDatos.Restaurar_mdf
                Me.OFD_fichero.Filter = Traduc(11695)
                If Me.OFD_fichero.ShowDialog = DialogResult.OK Then Me.Param1ComandosBD_TextBox.Text = Me.OFD_fichero.FileName
            Case ComandosBaseDatos.Obtener_info
                ' No filter is set in this case, so the dialog keeps whatever filter an earlier
                ' case last assigned to OFD_fichero.
                If Me.OFD_fichero.ShowDialog = DialogResult.OK Then Me.Param1ComandosBD_TextBox.Text = Me.OFD_fichero.FileName
            Case ComandosBaseDatos.EjecutarConsulta
                Me.OFD_fichero.Filter = Traduc(11699)
                If Me.OFD_fichero.ShowDialog = DialogResult.OK Then Me.Param1ComandosBD_TextBox.Text = Me.OFD_fichero.FileName
        End Select


    End Sub

    ''' <summary>
    ''' Only the .bak restore uses the Param2 browse button, to pick the destination folder for the
    ''' restored files.
    ''' </summary>
    Private Sub Btn_util3_Click(sender As Object, e As EventArgs) Handles Param2BusquedaComandosBD_Boton.Click
        Select Case chk_utils.CheckedIndex
            Case ComandosBaseDatos.Restaurar_bak
                If Me.FBD_directorio.ShowDialog = DialogResult.OK Then Me.Param2ComandosBD_TextBox.Text = Me.FBD_directorio.SelectedPath
        End Select
    End Sub

    ''' <summary>
    ''' The list is fetched again each time the drop-down opens, so databases created, renamed or
    ''' removed by earlier commands appear without reconnecting.
    ''' </summary>
    Private Sub Cmb_bds_DropDown(sender As Object, e As EventArgs) Handles BasesDeDatosParamCombo.DropDown
        Actualizar_listabds()
    End Sub

    ''' <summary>
    ''' Binds the server's database list and shows each entry's name column; clearing Text
    ''' afterwards leaves no database chosen until the user picks one.
    ''' </summary>
    Private Sub Actualizar_listabds()
        BasesDeDatosParamCombo.DataSource = zClsHerramientasSQL.Obtener_InfoServer(Conex)
        BasesDeDatosParamCombo.DisplayMember = "name"
        BasesDeDatosParamCombo.Text = ""
    End Sub

    ''' <summary>
    ''' Accepts one or more ASCII letters, digits, underscores or dashes and nothing else:
    ''' "Empresa_01" passes, while "Mi Empresa", "a.b" and the empty string fail.
    ''' </summary>
    Private Function Comprobar_nombre_fichero(nombre As String) As Boolean
        Dim regex As New System.Text.RegularExpressions.Regex("^[a-zA-Z0-9_-]+$")
        Return regex.Match(nombre).Success
    End Function

    ''' <summary>
    ''' Requires at least one digit and only digits: "25" passes, while "" and "-5" fail.
    ''' </summary>
    Private Function Comprobar_numeros(num As String) As Boolean
        Dim regex As New System.Text.RegularExpressions.Regex("^\d+$")
        Return regex.Match(num).Success
    End Function

#End Region

#Region "Windows"

#Region "Parámetros Firewall"
    ''' <summary>
    ''' The button is disabled during the call so a second click cannot start another configuration
    ''' while the first runs.
    ''' </summary>
    Private Sub Btn_config_firewall_Click(sender As Object, e As EventArgs) Handles btn_config_firewall.Click
        btn_config_firewall.Enabled = False
        'añadir puertos
        Mensaje_proceso(Traduc(11700))
        ' Port texts are passed as typed; they hold the defaults from Inicializar_puertos_firewall
        ' unless advanced firewall options were used to edit them.
        Herramienta.Configurar_firewall(txt_sqlServer.Text, txt_sqlBrowser.Text, txt_puertoWCF.Text, "9021") 'El 9021 es el puerto de preconexión, que nunca cambia
        zInterCU.MessageBoxOk(Traduc(11701), MessageBoxIcon.Information)

        btn_config_firewall.Enabled = True
        Ocultar_proceso()
    End Sub
#End Region

#Region "Puertos"

    ''' <summary>
    ''' Checks the typed port in abrir mode; a non-numeric entry makes the Integer conversion throw,
    ''' and the Catch shows that message.
    ''' </summary>
    Private Sub Btn_listen_Click(sender As Object, e As EventArgs) Handles btn_listen.Click
        If txt_puertoval.Text = "" Then
            zInterCU.MessageBoxOk(Traduc(11702), MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            ' An empty box was rejected above, but text such as "abc" still reaches this
            ' conversion and ends in the Catch.
            Dim puerto As Integer = CType(txt_puertoval.Text, Integer)
            Dim mensaje = Herramienta.ComprobarEstadoPuerto(puerto, ComPrt.abrir)

            If mensaje <> "" Then
                zInterCU.MessageBoxOk(mensaje, MessageBoxIcon.Error)
            Else
                zInterCU.MessageBoxOk(Traduc(11703), MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the typed port in conectar mode. The Finally block hides the status label on both the
    ''' success and exception paths, while the empty-box path hides it itself before leaving.
    ''' </summary>
    Private Sub Btn_open_Click(sender As Object, e As EventArgs) Handles btn_open.Click
        Mensaje_proceso(Traduc(11704))
        If txt_puertoval.Text = "" Then
            zInterCU.MessageBoxOk(Traduc(11702), MessageBoxIcon.Error)
            Ocultar_proceso()
            Exit Sub
        End If
        Try
            Dim puerto As Integer = CType(txt_puertoval.Text, Integer)
            Dim mensaje = Herramienta.ComprobarEstadoPuerto(puerto, ComPrt.conectar)

            If mensaje <> "" Then
                zInterCU.MessageBoxOk(mensaje, MessageBoxIcon.Error)
            Else
                zInterCU.MessageBoxOk(Traduc(11705) & CType(puerto, String) & Traduc(11706), MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error)
        Finally
            Ocultar_proceso()
        End Try

    End Sub

    ''' <summary>
    ''' Gets the active ports from Herramienta, sorts them, joins them one per line and shows them
    ''' in FormResultados; Nothing means no list could be obtained.
    ''' </summary>
    Private Sub Btn_list_Click(sender As Object, e As EventArgs) Handles btn_list.Click
        Dim resultados As String = ""
        Mensaje_proceso(Traduc(11709))

        Dim listado = Herramienta.ListarPuertosActivos

        If listado Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11707), MessageBoxIcon.Information)
            Ocultar_proceso()
            Exit Sub
        End If

        ' Sort on a list of text entries orders them as strings, so "8080" comes before "90".
        listado.Sort()

        For i As Integer = 0 To listado.Count - 1
            resultados &= listado.Item(i) & vbNewLine
        Next

        FormResultados.mostrar_resultados(resultados)
        Ocultar_proceso()
    End Sub


#End Region

#Region "Usuarios"
#End Region

#Region "Servicios"
    ''' <summary>
    ''' Lists the running services the same way as the ports list: Nothing shows a message,
    ''' otherwise the entries are sorted and shown one per line.
    ''' </summary>
    Private Sub Btn_servicios_Click(sender As Object, e As EventArgs)
        Dim resultados As String = ""
        Mensaje_proceso(Traduc(11714))

        Dim listado = Herramienta.ListarServiciosActivos

        If listado Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11715), MessageBoxIcon.Information)
            Ocultar_proceso()
            Exit Sub
        End If
        listado.Sort()

        For i As Integer = 0 To listado.Count - 1
            resultados &= listado.Item(i) & vbNewLine
        Next

        FormResultados.mostrar_resultados(resultados)
        Ocultar_proceso()
    End Sub

#End Region

#Region "Visor de Sucesos"
    ''' <summary>
    ''' Shows the entries returned by ComprobarVisorSucesos in their received order, separated by
    ''' blank lines; it uses the same status and error texts as the hosts check.
    ''' </summary>
    Private Sub Btn_sucesos_Click(sender As Object, e As EventArgs)
        Dim resultados As String = ""
        Mensaje_proceso(Traduc(11721))

        Dim listado = Herramienta.ComprobarVisorSucesos

        If listado Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11722), MessageBoxIcon.Error)
            Ocultar_proceso()
            Exit Sub
        End If

        ' Two line breaks per entry leave a blank line between entries, since each one may span
        ' several lines.
        For i As Integer = 0 To listado.Count - 1
            resultados &= listado.Item(i) & vbNewLine & vbNewLine
        Next

        FormResultados.mostrar_resultados(resultados)
        Ocultar_proceso()
    End Sub

#End Region

#Region "hosts"

    ''' <summary>
    ''' Same flow as the event viewer check, applied to the entries returned by ComprobarHosts.
    ''' </summary>
    Private Sub Btn_hosts_Click(sender As Object, e As EventArgs) Handles btn_hosts.Click
        Dim resultados As String = ""
        Mensaje_proceso(Traduc(11721))

        Dim listado = Herramienta.ComprobarHosts

        If listado Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11722), MessageBoxIcon.Error)
            Ocultar_proceso()
            Exit Sub
        End If

        For i As Integer = 0 To listado.Count - 1
            resultados &= listado.Item(i) & vbNewLine & vbNewLine
        Next

        FormResultados.mostrar_resultados(resultados)
        Ocultar_proceso()
    End Sub
#End Region

#Region "IP"
    ''' <summary>
    ''' The IP list from Herramienta is handed to FormResultados as it is, with no sorting or
    ''' joining.
    ''' </summary>
    Private Sub Btn_comprobarIP_Click(sender As Object, e As EventArgs) Handles btn_comprobarIP.Click
        Mensaje_proceso(Traduc(11725))

        Dim listado = Herramienta.ListarIPs

        If listado Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11726), MessageBoxIcon.Error)
            Ocultar_proceso()
            Exit Sub
        End If

        FormResultados.mostrar_resultados(listado)
        Ocultar_proceso()
    End Sub

#End Region

#Region "Configuración Regional"
    ''' <summary>
    ''' A result other than Nothing is shown after the translated prefix; Nothing shows a different
    ''' translated message.
    ''' </summary>
    Private Sub Btn_cfg_reg_Click(sender As Object, e As EventArgs) Handles btn_cfg_reg.Click
        Dim result = Herramienta.ComprobarConfigRegional()

        If result IsNot Nothing Then
            zInterCU.MessageBoxOk(Traduc(11728) & ": " & result)
        Else
            zInterCU.MessageBoxOk(Traduc(11729))
        End If
    End Sub

#End Region

#End Region

#Region "Ficheros"

#Region "Borradores Copias"
    ''' <summary>
    ''' One button with two roles selected by Borrar_CPS: list the backup drafts first, then delete
    ''' the rows selected in the grid.
    ''' </summary>
    Private Sub Btn_copias_Click(sender As Object, e As EventArgs) Handles btn_copias.Click
        If Borrar_CPS = False Then
            Rellenar_grid()
        Else
            Borrar_copias()
        End If
    End Sub

    ''' <summary>
    ''' Binds the draft list, sizes its columns and hides the path column, then switches the button
    ''' to delete mode only when rows exist.
    ''' </summary>
    Private Sub Rellenar_grid()
        dg_copias.DataSource = Herramienta.Listado_copias()
        ' Leaving before the column setup is required: without a data source the named columns do
        ' not exist and Columns("Tipo") would fail.
        If dg_copias.DataSource Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(11739), MessageBoxIcon.Information)
            Exit Sub
        End If

        dg_copias.Columns("Tipo").Width = 35
        dg_copias.Columns("Fecha").Width = 86
        dg_copias.Columns("Hora").Width = 86

        ' Ruta stays hidden but is still read by Borrar_copias to know which files to delete.
        dg_copias.Columns("Ruta").Visible = False


        ' With an empty list the button keeps its listing role and the user is told no drafts were
        ' found.
        If dg_copias.RowCount > 0 Then
            btn_copias.Text = Traduc(11741) '"Borrar borradores de copias seleccionados"
            Borrar_CPS = True
        Else
            zInterCU.MessageBoxOk(Traduc(11739), MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Collects the hidden Ruta value of each selected row, deletes those files through
    ''' Herramienta, shows any error text and then reloads the grid so deleted rows disappear.
    ''' </summary>
    Private Sub Borrar_copias()
        Dim elementos As New List(Of String)

        ' Nothing is deleted unless the confirmation dialog returns something other than Cancel.
        If FormAtencion.Atencion_panico = DialogResult.Cancel Then Exit Sub
        ' Only fully selected rows count; a row with just a cell selected is not in SelectedRows.
        For Each r As DataGridViewRow In dg_copias.SelectedRows
            elementos.Add(r.Cells("Ruta").Value.ToString)
        Next

        Dim resultados = Herramienta.Borrar_lista_copias(elementos)

        If resultados <> "" Then
            zInterCU.MessageBoxOk(resultados, MessageBoxIcon.Error)
        End If

        Rellenar_grid()
    End Sub
#End Region

#End Region

#Region "Formato"
    ''' <summary>
    ''' Progress messages raised by Herramienta during a long operation go straight to the status
    ''' label.
    ''' </summary>
    Private Sub Herramienta_Estado_Copia(estado As String) Handles Herramienta.Estado_Copia
        Mensaje_proceso(estado)
    End Sub

    ''' <summary>
    ''' The label text changes while the UI thread is busy with synchronous work, so Refresh forces
    ''' a repaint for the message to be seen before the work continues.
    ''' </summary>
    Private Sub Mensaje_proceso(ByVal mensaje As String)
        SalirButton.Visible = False
        ConectarBDButton.Visible = False
        lbl_proceso.Visible = True
        lbl_proceso.Text = mensaje
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Counterpart of Mensaje_proceso; each path that shows the status should end here so the exit
    ''' and connect buttons return.
    ''' </summary>
    Private Sub Ocultar_proceso()
        SalirButton.Visible = True
        ConectarBDButton.Visible = True
        lbl_proceso.Visible = False
        Me.Refresh()
    End Sub
#End Region

#Region "Conectar BD"
    ''' <summary>
    ''' Expands or collapses the form to show or hide the advanced connection group.
    ''' </summary>
    Private Sub Chk_opciones_CheckedChanged(sender As Object, e As EventArgs) Handles OpcionesAvanzadasConexBDCheck.CheckedChanged

        If OpcionesAvanzadasConexBDCheck.Checked = True Then
            ' Adds the group's height plus a 10-pixel margin; the collapse branch uses the same
            ' formula as Inicializar_controles, so repeated toggling returns the form to the same
            ' collapsed size.
            Me.Height += gp_conex.Height + 10
        Else
            Me.Height -= PanelPpal.Height - gp_conex.Location.Y
        End If
    End Sub

    ''' <summary>
    ''' Unchecking restores the default ports, so edits made while the options were on are not kept
    ''' for Btn_config_firewall_Click.
    ''' </summary>
    Private Sub Chk_opavan_firewall_CheckedChanged(sender As Object, e As EventArgs) Handles chk_opavan_firewall.CheckedChanged
        If chk_opavan_firewall.Checked = True Then
            txt_puertoWCF.Enabled = True
            txt_sqlServer.Enabled = True
            txt_sqlBrowser.Enabled = True
        Else
            txt_puertoWCF.Enabled = False
            txt_sqlServer.Enabled = False
            txt_sqlBrowser.Enabled = False
            ' Defaults are reloaded only here; checking the box keeps whatever values the boxes
            ' held.
            Inicializar_puertos_firewall()
        End If
    End Sub

    ''' <summary>
    ''' Builds a SQL Server connection to the master database of the typed server and port, checks
    ''' it, creates the connection user when it is missing, and on success unlocks the database
    ''' panel.
    ''' </summary>
    Private Sub Btn_conectar_Click(sender As Object, e As EventArgs) Handles ConectarBDButton.Click
        Dim servidor = ServidorConexBDText.Text

        ' Server and port are mandatory only when the advanced options are open; otherwise both
        ' may be left empty.
        If OpcionesAvanzadasConexBDCheck.Checked Then
            If servidor = "" OrElse PuertoConexionBD.Text = "" Then
                zInterCU.MessageBoxOk(Traduc(11751), MessageBoxIcon.Information)
                Exit Sub
            End If
        End If
        ' When the port text is not a number TryParse fails and puerto stays 0, so the connection
        ' goes ahead with port 0; only a typed "0" is rejected.
        Dim puerto As Integer = 0
        If Integer.TryParse(PuertoConexionBD.Text, puerto) = True Then
            If puerto = 0 Then
                zInterCU.MessageBoxOk(Traduc(11751), MessageBoxIcon.Information)
                Exit Sub
            End If
        End If
        ' HsqlConnection and master are fixed arguments; only the server and port come from the
        ' form.
        Conex = New CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL(CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLServer, "HsqlConnection", servidor, "master", puerto)
        ' Returns an empty string when the connection works and the error text otherwise.
        Dim result = Conex.ComprobarConexionBDConCadenaError()
        If result.Length > 0 Then
            'se ha producido un error
            'si el error es de que no existe el usuario de la conexión se insertará
            If Not Conex.ExisteUsuarioConexv37() Then
                ' On a failed check with no connection user present, the user is created and its
                ' result replaces the first error, so a successful creation counts as a successful
                ' connection.
                result = Conex.CrearUsuarioConexConError()
            End If

        End If
        ' Success is judged on the final result, which is either the original check or the user
        ' creation.
        If result.Length = 0 Then 'sin error
            zInterCU.MessageBoxOk(Traduc(11752), MessageBoxIcon.Information)

            PanelUtiliaddesBD.Enabled = True
            ' Preselects Copiar so the parameter area shows a valid command as soon as the panel
            ' unlocks.
            chk_utils.CheckedIndex = ComandosBaseDatos.Copiar

            ' Conex is built only once per form, since the connect button stays disabled after a
            ' success.
            ConectarBDButton.Enabled = False
        Else
            zInterCU.MessageBoxOk(Traduc(11753) & result, MessageBoxIcon.Error)
        End If
    End Sub
#End Region

#Region "Salir"
    ''' <summary>
    ''' Closes the form; no state is saved.
    ''' </summary>
    Private Sub Btn_salir_Click(sender As Object, e As EventArgs) Handles SalirButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds a UTF-8 string from an interleaved byte array: even positions form one half, odd
    ''' positions the other, the odd half is reversed and then XORed position by position with the
    ''' even half. Nothing yields an empty string.
    ''' </summary>
    Private Function ZDesTransformar(bx3() As Byte) As String
        If bx3 Is Nothing Then
            ZDesTransformar = ""
            Exit Function
        End If

        ' Number of pairs minus one: a 6-byte array has upper bound 5, (5 - 1) \ 2 = 2, so each
        ' half gets 3 bytes; with 5 bytes the result is 1, so 2 pairs are read and the last byte
        ' is ignored.
        Dim ixlargo As Integer = bx3.GetUpperBound(0)
        ixlargo = ixlargo - 1
        ixlargo = ixlargo \ 2
        Dim bxC1(ixlargo) As Byte
        Dim bxC2(ixlargo) As Byte
        Dim i As Integer
        ' Pair i takes bytes 2i and 2i+1, so for 6 bytes the even half gets indexes 0, 2, 4 and
        ' the odd half gets 1, 3, 5.
        For i = 0 To ixlargo
            'todo byte par en C2, todo byte impar en C1
            bxC2(i) = bx3(2 * i)
            bxC1(i) = bx3(2 * i + 1)
        Next
        ' The reverse runs before the XOR, so the first odd-half byte used is the one taken from
        ' the last pair.
        Array.Reverse(bxC1)
        For i = 0 To ixlargo
            'hacemos el xor
            bxC1(i) = bxC1(i) Xor bxC2(i)
        Next
        ' Decoding as UTF-8 lets a multi-byte sequence in the XOR result become one character.
        Return System.Text.Encoding.UTF8.GetString(bxC1)
    End Function
    ''' <summary>
    ''' Same split, reverse and XOR steps as ZDesTransformar, but the characters are appended to a
    ''' SecureString instead of being returned as a String; Nothing yields an empty SecureString.
    ''' </summary>
    Private Function ZDesTransformarSS(bx3() As Byte) As SecureString
        If bx3 Is Nothing Then
            ZDesTransformarSS = New SecureString
            Exit Function
        End If

        Dim ixlargo As Integer = bx3.GetUpperBound(0)
        ixlargo = ixlargo - 1
        ixlargo = ixlargo \ 2
        Dim bxC1(ixlargo) As Byte
        Dim bxC2(ixlargo) As Byte
        Dim i As Integer
        For i = 0 To ixlargo
            'todo byte par en C2, todo byte impar en C1
            bxC2(i) = bx3(2 * i)
            bxC1(i) = bx3(2 * i + 1)
        Next
        Array.Reverse(bxC1)
        ' Built one character at a time with AppendChar, as SecureString has no constructor that
        ' takes a whole String.
        Dim rs As New SecureString
        For i = 0 To ixlargo
            'hacemos el xor
            Dim caracter = bxC1(i) Xor bxC2(i)
            ' Each XOR byte is decoded alone and its first character appended, so a byte from a
            ' multi-byte UTF-8 sequence does not form a combined character here.
            rs.AppendChar(System.Text.Encoding.UTF8.GetString({caracter}).Chars(0))
        Next
        Return rs
    End Function


    ''' <summary>
    ''' Writes DisabledByDefault = 0 as a DWORD under the TLS 1.2 client key in HKEY_LOCAL_MACHINE;
    ''' CreateSubKey opens the key or creates it when absent, and any failure, such as lacking
    ''' rights to write there, is shown in the message.
    ''' </summary>
    Private Sub ButtonActivarTLS12_Click(sender As Object, e As EventArgs) Handles ButtonActivarTLS12.Click
        Dim ruta As String = "SYSTEM\CurrentControlSet\Control\SecurityProviders\SCHANNEL\Protocols\TLS 1.2\Client"
        Try
            ' Using closes the registry key even if SetValue throws.
            Using clave As RegistryKey = Registry.LocalMachine.CreateSubKey(ruta)
                clave.SetValue("DisabledByDefault", 0, RegistryValueKind.DWord)
            End Using
            zInterCU.MessageBoxOk("Proceso Concluido", MessageBoxIcon.Information)
        Catch ex As Exception
            zInterCU.MessageBoxOk("Error activando tls 1.2:" & ex.Message, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region "Traducciones"
    ''' <summary>
    ''' Sets every control caption from Traduc by numeric key; the chk_utils items are addressed
    ''' through ComandosBaseDatos, so adding an option needs a matching enum value in the same
    ''' position.
    ''' </summary>
    Private Sub TraducirFormulario()
        btn_listen.Text = Traduc(11756) '"Abrir Puerto"
        AceptarComandoBDButton.Text = Traduc(575)
        GroupBox5.Text = Traduc(11757) ' "Borradores Copias de Seguridad"
        gp_conex.Text = Traduc(11758) ' "Cadena de Conexión SQL"
        btn_comprobarIP.Text = Traduc(11759) '"Comprobar IP"
        ConectarBDButton.Text = Traduc(2158) ' "Conectar"
        btn_cfg_reg.Text = Traduc(11760) ' "Configuración Regional"
        btn_config_firewall.Text = Traduc(2159) ' "Configurar Firewall"
        Button1.Text = Traduc(2159) 'Configurar Firewall"

        'optbtn
        chk_utils.Items(ComandosBaseDatos.Copiar).DisplayText = Traduc(11761) ' "Copiar BD"
        ' Each option's text set here is copied later onto the accept button by
        ' Chk_utils_ValueChanged.
        chk_utils.Items(ComandosBaseDatos.Renombrar).DisplayText = Traduc(11780) '"Renombar BDP"
        chk_utils.Items(ComandosBaseDatos.Eliminar).DisplayText = Traduc(11763) ' "Eliminar BD"
        chk_utils.Items(ComandosBaseDatos.Restaurar_bak).DisplayText = Traduc(11782) '"Restaurar .bak"
        chk_utils.Items(ComandosBaseDatos.Restaurar_mdf).DisplayText = Traduc(11783) '"Restaurar .mdf"
        chk_utils.Items(ComandosBaseDatos.Obtener_info).DisplayText = Traduc(11770) ' "Obtener Info BD"
        chk_utils.Items(ComandosBaseDatos.Resetear_passwords_UsuariosBDP).DisplayText = Traduc(11781) '"Resetear Passwords"
        chk_utils.Items(ComandosBaseDatos.Reducir_log).DisplayText = Traduc(11778) ' "Reducir Log"
        chk_utils.Items(ComandosBaseDatos.Reindexar).DisplayText = Traduc(11779) 'Reindexar BD"
        chk_utils.Items(ComandosBaseDatos.EjecutarConsulta).DisplayText = Traduc(11762) '"Ejecutar Consulta"
        chk_utils.Items(ComandosBaseDatos.GenerarUsuarioLectura).DisplayText = Traduc(14160)

        Param1ComandosBD_Label.Text = Traduc(1495) ' "Borrar BD"
        TituloUltraLabel.Text = Traduc(11764) 'Herramientas SQL"

        btn_hosts.Text = Traduc(11765) ' "Hosts"
        OpcionesAvanzadasPuertoLabel.Text = Traduc(1815) 'Puerto
        btn_list.Text = Traduc(11767) '"Listado Puertos"
        ComandoBD_NombreBDLabel.Text = Traduc(11768) ' "Nombre Base de Datos"
        Param2ComandosBD_Label.Text = Traduc(11769) ' "Nuevo Nombre"
        Param3ComandosBD_Label.Text = Traduc(11769) ' "Nuevo Nombre"
        btn_copias.Text = Traduc(11771) '"Obtener Listado Copias"
        ParametrosComandosBDGroupBox.Text = Traduc(2067) '"Parámetros"
        gp_opciones.Text = Traduc(677) ' "Opciones"
        CheckBox1.Text = Traduc(939) 'Opciones Avanzadas"
        chk_opavan_firewall.Text = Traduc(939) 'Opciones Avanzadas"
        OpcionesAvanzadasConexBDCheck.Text = Traduc(939) ' "Opciones Avanzadas"
        GroupBox3.Text = Traduc(11772) '"Otros Parámetros"
        GroupBox2.Text = Traduc(11773) ' "Parámetros Firewall"
        windows.Text = Traduc(11774) ' "Parámetros Windows"
        Label5.Text = Traduc(11775) 'Puerto a Comprobar
        btn_open.Text = Traduc(11776) ' "Puerto Activo"
        Label14.Text = Traduc(2163) 'Puerto Servidor Bloqueos"
        Label6.Text = Traduc(2163) 'Puerto Servidor Bloqueos"
        Label12.Text = Traduc(2164) 'Puerto Servidor SQL"
        Label8.Text = Traduc(2164) 'Puerto Servidor SQL"
        Label13.Text = Traduc(2165) '"Puerto SQL Browser"
        Label7.Text = Traduc(2165) '"Puerto SQL Browser"
        gp_puertos.Text = Traduc(11777) '"Puertos Activos"
        SalirButton.Text = Traduc(608) '"Salir"
        Label1.Text = Traduc(2211) 'Servidor SQL"
        btn_usuarios.Text = Traduc(11712) '"Usuarios"
        utils.Text = Traduc(11785) 'Utilidades Base de Datos"
        fich.Text = Traduc(11786) ' "Utilidades Ficheros"
    End Sub
#End Region

End Class
