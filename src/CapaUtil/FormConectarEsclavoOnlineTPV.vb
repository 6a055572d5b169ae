' Dialog that lets the user check a database connection and, on success, make it the active one,
' or retry the stored active connection, with each check's log shown in the list box.
' Grabar_Conexion_Activa builds a connection row from the text boxes, validates it with
' Validar_campos, and tests it through mFicherosConexion before copying it into
' zClsAplicacion.ConexionActiva and saving it. The caller reads Resultado after the form closes:
' it is CambiarConexion only after a successful check, otherwise Cancelar.
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs
Public Class FormConectarEsclavoOnlineTPV
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Starts as Cancelar and changes only when a check succeeds, so closing the window by any
    ''' other means reports Cancelar.
    ''' </summary>
    Private mRes As IGestorReconexion.resultado
    Private ReadOnly mFicherosConexion As clsFicherosConexion
    Private ReadOnly mLogComprobacionConexion As ILog
    Private ReadOnly mFoco As New zClsFoco
    Private ReadOnly m_fTecladoTactil As New zFormTeclado


    Public Sub New()
        InitializeComponent()
        ' Connection-check messages are written into ListBoxComprobacionConexion, so the user sees
        ' why a test failed.
        mLogComprobacionConexion = New LogEnLista(ListBoxComprobacionConexion, False)
        mFicherosConexion = New clsFicherosConexion(True, False)
        mRes = IGestorReconexion.resultado.Cancelar
        TraducirFormulario()
        PanelOpcionesAvanzadas.Visible = False
        ' Fills the hidden advanced fields with defaults so they are not empty when Validar_campos
        ' runs while the panel is hidden.
        InicializarOpcionesAvanzadas()
    End Sub

    ''' <summary>
    ''' Enter acts like Tab and moves to the next control in tab order, wrapping at the end; any
    ''' exception from the focus change is swallowed.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If (e.KeyCode = Keys.Enter) Then

            Try
                SelectNextControl(ActiveControl, True, True, True, True)
                ActiveControl.Focus()
            Catch ex As Exception

            End Try
        End If


    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        mFoco.Add(txt_descripcion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        mFoco.Add(txt_rutadatos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        mFoco.Add(txt_rutaservidor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        mFoco.Add(txt_instancia, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        mFoco.Add(txt_usuario, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        mFoco.Add(txt_password, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        mFoco.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        ' Links the form to the touch keyboard that BotonNaranjaTeclado_Click later shows and
        ' hides.
        m_fTecladoTactil.zEnlazarFormularioATeclado(Me)
        txt_descripcion.Focus()
        ' Runs after the controls are set up; if no active connection is stored, Retry is
        ' disabled.
        Cargar_Conexion()
    End Sub

    ''' <summary>
    ''' An empty or Nothing description hides the warning label instead of showing a blank one.
    ''' </summary>
    Public Sub SetCadenasAviso(ByVal DescripcionError As String)
        LabelAvisoError.Text = DescripcionError
        LabelAvisoError.Visible = (Not String.IsNullOrEmpty(DescripcionError))
    End Sub

    Public ReadOnly Property Resultado As IGestorReconexion.resultado
        Get
            Return mRes
        End Get
    End Property

#Region "Eventos"


    Private Sub Btn_cancelar_Click(sender As Object, e As EventArgs) Handles btn_cancelar.Click
        mRes = IGestorReconexion.resultado.Cancelar
        Close()
    End Sub

    Private Sub Btn_CambiarConexion_Click(sender As Object, e As EventArgs) Handles btn_CambiarConexion.Click

        ' An empty string means the connection was checked and saved; any other text is an error,
        ' and the dialog stays open.
        Dim errores = Grabar_Conexion_Activa()

        If errores <> "" Then
            zInterCU.MessageBoxRENVEREL(errores, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        mRes = IGestorReconexion.resultado.CambiarConexion
        Close()
    End Sub

    Private Sub Btn_Reintentar_Click(sender As Object, e As EventArgs) Handles btn_Reintentar.Click

        ' Re-tests the stored active connection. On failure the form stays open and the log list
        ' shows the check.
        Dim cnx = mFicherosConexion.ConexionActivaRecuperar()
        If mFicherosConexion.ComprobarConexion(cnx, mLogComprobacionConexion) Then
            mRes = IGestorReconexion.resultado.CambiarConexion
            Close()
        End If
    End Sub

    Private Sub ListBoxComprobacionConexion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxComprobacionConexion.SelectedIndexChanged
    End Sub

#End Region


    Private Sub BotonNaranjaTeclado_Click(sender As Object, e As EventArgs) Handles BotonNaranjaTeclado.Click
        m_fTecladoTactil.TopMost = True
        m_fTecladoTactil.zActivo = Not m_fTecladoTactil.zActivo
    End Sub


#Region "Metodos"

    Private Function Grabar_Conexion_Activa() As String
        ' With the panel hidden, advanced fields are reset and the server path copies the data
        ' path, so both point to the same host; for example, data path "srv01" gives server path
        ' "srv01".
        If Not PanelOpcionesAvanzadas.Visible Then
            InicializarOpcionesAvanzadas()
            txt_rutaservidor.Text = txt_rutadatos.Text
        End If


        Dim errores As String = Validar_campos()
        If errores <> "" Then
            Return errores
        Else


            Dim dsConexion As New DsConexionesRemotas
            ' The row gets id 1 and fixed numeric values along with the typed fields; ConexBdp
            ' wraps it so the broadcast flag can be set on the same data.
            Dim ConexRemota As DsConexionesRemotas.ConexionesRemotasRow = dsConexion.ConexionesRemotas.AddConexionesRemotasRow(1, txt_descripcion.Text, txt_rutadatos.Text, 60011, txt_rutaservidor.Text, 9011, txt_instancia.Text, txt_usuario.Text, txt_password.Text, 9021, 0)
            Dim cnxRemota As zClsAplicacion.ConexBdp = New zClsAplicacion.ConexBdp(ConexRemota)

            If ConexRemota Is Nothing Then
                Return Traduc(19611)
            Else

                ' The check runs with broadcast off and port 0. Only after it passes are broadcast
                ' and its port restored, the values copied into ConexionActiva and the row saved,
                ' so a failed test never replaces the stored connection.
                cnxRemota.ClienteBroadcastActivo = False
                ConexRemota.PuertoBroadcast = 0
                If Not mFicherosConexion.ComprobarConexion(ConexRemota, mLogComprobacionConexion) Then
                    Return "Comprobación de la conexión incorrecta"
                Else
                    cnxRemota.ClienteBroadcastActivo = True
                    ConexRemota.PuertoBroadcast = 9021
                    zClsAplicacion.ConexionActiva.CopiarParametros(cnxRemota)
                    mFicherosConexion.ConexionActivaGrabar(ConexRemota)
                    Return ""
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Builds the same row as Grabar_Conexion_Activa, but returns Nothing if the row cannot be
    ''' added.
    ''' </summary>
    Private Function Crear_Conexion() As DsConexionesRemotas.ConexionesRemotasRow
        Dim dsConexion As New DsConexionesRemotas
        Try
            Return dsConexion.ConexionesRemotas.AddConexionesRemotasRow(1, txt_descripcion.Text, txt_rutadatos.Text, 60011, txt_rutaservidor.Text, 9011, txt_instancia.Text, txt_usuario.Text, txt_password.Text, 9021, 0)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub Cargar_Conexion()
        Dim conexionActiva As DsConexionesRemotas.ConexionesRemotasRow = mFicherosConexion.ConexionActivaRecuperar()
        If conexionActiva IsNot Nothing Then
            ' Shows description and data address, for example "Main (srv01)".
            LabelConexActualDescripcion.Text = String.Format("{0} ({1})", conexionActiva.Descripcion, conexionActiva.IpDatos)
        Else
            LabelConexActualDescripcion.Text = Traduc(19610)
            btn_Reintentar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure returns its translated message. For example, an
    ''' empty data path returns text 5189 even when other fields are also empty. The LAN-format
    ''' check runs only once every required field is filled.
    ''' </summary>
    Private Function Validar_campos() As String
        If txt_rutadatos.Text = "" Then
            Return Traduc(5189)
        End If

        If txt_rutaservidor.Text = "" Then
            Return Traduc(5984)
        End If

        If txt_descripcion.Text = "" OrElse txt_usuario.Text = "" OrElse txt_password.Text = "" OrElse txt_instancia.Text = "" Then
            Return Traduc(5192)
        End If

        If Not zClsAplicacion.ConexBdp.EsFormatoMaquinaLan(txt_rutadatos.Text) OrElse Not zClsAplicacion.ConexBdp.EsFormatoMaquinaLan(txt_rutaservidor.Text) Then
            Return Traduc(5182)
        End If


        Return ""

    End Function

    ''' <summary>
    ''' The server path is cleared so it is either entered in the panel or copied from the data path
    ''' by Grabar_Conexion_Activa.
    ''' </summary>
    Private Sub InicializarOpcionesAvanzadas()
        txt_instancia.Text = "BDPSOFTWARE"
        txt_usuario.Text = "***"
        txt_password.Text = "***"
        txt_rutaservidor.Text = ""
    End Sub

    ''' <summary>
    ''' Fields are reset on both show and hide, so values typed in the panel are lost when it is
    ''' toggled.
    ''' </summary>
    Private Sub BotonMostrarOpcionesAvanzadas_Click(sender As Object, e As EventArgs) Handles BotonMostrarOpcionesAvanzadas.Click
        PanelOpcionesAvanzadas.Visible = Not PanelOpcionesAvanzadas.Visible

        InicializarOpcionesAvanzadas()

        If PanelOpcionesAvanzadas.Visible Then
            BotonMostrarOpcionesAvanzadas.Text = "-"
        Else
            BotonMostrarOpcionesAvanzadas.Text = "+"
        End If

    End Sub

    Private Sub BotonBorrarLogEstado_Click(sender As Object, e As EventArgs) Handles BotonBorrarLogEstado.Click
        ListBoxComprobacionConexion.Items.Clear()
    End Sub

#End Region

    Private Sub Btn_ayuda_Click(sender As Object, e As EventArgs) Handles btn_ayuda.Click
        zClsAyuda.Mostrar(1050)
    End Sub

#Region "TRADUCCION"
    ''' <summary>
    ''' Each caption comes from Traduc using a numeric text id, so the labels follow the application
    ''' language.
    ''' </summary>
    Protected Sub TraducirFormulario()
        btn_CambiarConexion.Text = Traducs.Traducs.Traduc(5794)
        gp_conex_nueva.Text = Traducs.Traducs.Traduc(5967)
        btn_Reintentar.Text = Traducs.Traducs.Traduc(1755)
        btn_cancelar.Text = Traducs.Traducs.Traduc(577) 'Cancelar
        Me.Text = Traducs.Traducs.Traduc(5727)
        btn_ayuda.Text = Traducs.Traducs.Traduc(583)
        DescripcionLabel.Text = Traducs.Traducs.Traduc(51) 'Descripcion
        lb_instancia.Text = Traducs.Traducs.Traduc(5797)
        lb_password.Text = Traducs.Traducs.Traduc(5798) ' CONTRASEÑA
        IpDatosLabel.Text = Traducs.Traducs.Traduc(947) 'SERVIDOR
        lb_usuario.Text = Traducs.Traducs.Traduc(5807) 'USUARIO
        lblAviso.Text = Traducs.Traducs.Traduc(20365)  'PARA TRABAJAR CON LICENCIA DE ESCLAVO DEBE DISPONER UNA CONEXIÓN ACTIVA CON UN MASTER 
        IpWcfLabel.Text = Traducs.Traducs.Traduc(2209) 'Servidor Bloqueos
    End Sub
#End Region

End Class
