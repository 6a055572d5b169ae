' Sets up the kitchen-monitor configuration form, a partial class that builds on zFormBase and
' does its setup in two handlers for events the base raises. The constructor builds the designer
' components, sets the application icon and links an on-screen keyboard form to this form. On
' cfg_ActivarTabla the handler fills the received object with the title, help id, data object,
' dataset and three binding sources, and prepares the sound file dialog. On cfg_OrdenControles the
' handler registers editors and grid columns in sequence, then relabels grid headers and sets the
' media player volume.
Imports CapaUtil

Partial Public Class FormConfiguracionMonitor
    Inherits CapaUtil.zFormBase

#Region "... Declaraciones ..."

    ''' <summary>
    ''' Data object shared with the base form as Ref_Mto in the activation handler.
    ''' </summary>
    Dim mConfiguracion As New CapaDatosCocina.ClsConfiguracion
    ''' <summary>
    ''' Keyboard form created with each instance of this form and bound to it in the constructor,
    ''' after InitializeComponent.
    ''' </summary>
    Dim mTeclado As New CapaUtil.zFormTeclado

#End Region

#Region "... Constructor..."

    Public Sub New()
        MyBase.New()

        'El Llamamiento al Sub InitiaizeComponent es obligatorio para el funcionamiento 
        'del Diseñador de Windows Forms
        InitializeComponent()

        'Nos aseguramos del posicionamiento correcto del formulario en la pantalla del usuario
        Dim mPantalla As System.Windows.Forms.Screen = System.Windows.Forms.Screen.FromControl(Me)

        'Asignamos el logo de nuestro cliente
        Me.Icon = zClsAplicacion.IconoDeLaAplicacion

        mTeclado.zEnlazarFormularioATeclado(Me)

    End Sub

#End Region

#Region "... Eventos ..."
    ''' <summary>
    ''' Runs when the base form raises cfg_ActivarTabla. The object c collects the parameters for
    ''' the maintenance, and the three binding sources added to it cover the monitor settings, the
    ''' dish levels and the delivery connections.
    ''' </summary>
    Private Sub FormConfif_cfg_ActivarTabla(ByVal c As CapaUtil.zFormBase.zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        'Establecemos los parámetros iniciales para el mantenimiento
        c.TituloForm = "Configuración del monitor de cocina"
        c.ID_Ayuda = 10000
        ' EditarDirectamente is passed as the string "1", not as a Boolean.
        c.EditarDirectamente = "1"
        c.Ref_Mto = mConfiguracion
        c.Ref_DataSet = Me.DsConfigCocina
        c.AddBs(Me.ConfiguracionMonitorBindingSource)
        c.AddBs(Me.NivelPlatosBindingSource)
        c.AddBs(Me.ConexionEntregaBindingSource)

        ' This flag is set on the form itself rather than on c.
        Me.PermitirSiguienteCodigo = False

        ' The sound dialog only accepts a file that exists in an existing folder, filters to .mp3
        ' and .wav, adds no extension by itself, and has its file name cleared on each activation.
        Me.OpenFileSonido.AddExtension = False
        Me.OpenFileSonido.CheckFileExists = True
        Me.OpenFileSonido.CheckPathExists = True
        Me.OpenFileSonido.Filter = "Sonidos (*.mp3,*.wav)|*.mp3;*.wav"
        Me.OpenFileSonido.FileName = ""
    End Sub

    Private Sub FormImpresoras_cfg_OrdenControles(ByVal f As CapaUtil.zClsFoco) Handles Me.cfg_OrdenControles
        ' Restriction with row deletion and new rows both switched off, applied only to the levels
        ' grid.
        Dim mRestriccionNivel As New zClsRestriccion(zModTipos.TipoRes.Text) With {.GridPermitirBorrarLineas = False, .GridPermitirNuevasLineas = False}
        'Establecemos aquí el orden de foco en el mantenimiento.
        Dim mrespredeterminado As New zClsRestriccion(zModTipos.TipoRes.CajadeTexto) With {.MostrarMoneda = False, .Precision = 1, .Scale = 0}

        f.Add(Me.CodigoTellaNoEditorNumerico)
        ' Some editors also get a TipoRes type and a trailing value. For example, the screen id
        ' gets CajadeTexto with 1, rows get 2, and columns get CajadeTextoEntero with 3.
        f.Add(Me.IdPantallaTellaNoEditorNumerico, zModTipos.TipoRes.CajadeTexto, 1)
        f.Add(Me.MostarResumenTellaNoEditorCheck)
        f.Add(Me.ExpandirResumenTellaNoEditorCheck)
        f.Add(Me.EstadoLineaCheck)
        f.Add(Me.MostrarNoCantadasEnResumen)
        f.Add(Me.BorrarMesasFacturadasTellaNoEditorCheck)
        f.Add(Me.UltraOptionSetNumeracioVisible)
        f.Add(Me.NumFilasEnPantallaTellaNoEditorNumerico, zModTipos.TipoRes.CajadeTexto, 2)
        f.Add(Me.NumColumnasEnPantallaTellaNoEditorNumerico, zModTipos.TipoRes.CajadeTextoEntero, 3)
        f.Add(Me.UltraOptionSetOrdenacion)
        f.Add(Me.ComportamientoCambiosUltraOptionSet)
        f.Add(Me.ComportamientoAlServirUltimaLineaUltraOptionSet)
        f.Add(Me.AvisoTPVEmpleadoEnvioUltraOptionSet, , 0)
        f.Add(Me.AutoScrollUltraOptionSet)
        f.Add(Me.FondoComandaTellaNoEditorColor)
        f.Add(Me.ResumenColorTellaNoEditorColor)
        f.Add(Me.LineasVaciasEnResumenCheckBox)
        f.Add(Me.RedondearCheckBox)
        f.Add(Me.MostrarCabeceraDeNivelTellaNoEditorCheck)
        f.Add(Me.ColorPorNivelTellaNoEditorCheck)
        f.Add(Me.ColorPorNivelEnSublineasTellaNoEditorCheck)
        ' In the levels grid, Codigo is typed Entero while both colour columns are Bloqueado.
        f.AddGrid(Me.NivelPlatosTellaNoGrid, zModTipos.TipoRes.Text, mRestriccionNivel)
        f.AddGridR(Me.NivelPlatosTellaNoGrid, "Codigo", zModTipos.TipoRes.Entero)
        f.AddGridR(Me.NivelPlatosTellaNoGrid, "Descripcion")
        f.AddGridR(Me.NivelPlatosTellaNoGrid, "ColorFondo", zModTipos.TipoRes.Bloqueado)
        f.AddGridR(Me.NivelPlatosTellaNoGrid, "ColorLetra", zModTipos.TipoRes.Bloqueado)
        f.Add(Me.NombreParaTPVCMtoEditorTexto, , "Monitor de Cocina")
        f.Add(Me.AvisoTPVMomentoEnvíoUltraOptionSet, , 0)
        f.Add(Me.ActivaTellaNoEditorCheck)
        f.Add(Me.DireccionTextBox)
        f.Add(Me.ComandasBarra_MonitorEntregas)
        f.Add(Me.ComandasMesas_MonitorEntregas)
        f.Add(Me.ComandasSDO_MonitorEntregas)
        ' The three connection grids register the same columns, and each AddGridR follows its own
        ' grid's AddGrid. They differ in TipoConexion (1 here, 5 for the monitor grids) and Puerto
        ' (9014 here, 9013 for the others). In all three, Usuario and Password are locked with
        ' "***".
        f.AddGrid(ConexionesTellaNoGrid)
        f.AddGridR(Me.ConexionesTellaNoGrid, "Codigo", zModTipos.TipoRes.Bloqueado)
        f.AddGridR(Me.ConexionesTellaNoGrid, "TipoConexion", zModTipos.TipoRes.Bloqueado, 1)
        f.AddGridR(Me.ConexionesTellaNoGrid, "Activa", , True)
        f.AddGridR(Me.ConexionesTellaNoGrid, "Direccion")
        f.AddGridR(Me.ConexionesTellaNoGrid, "Descripcion")
        f.AddGridR(Me.ConexionesTellaNoGrid, "Puerto", zModTipos.TipoRes.Bloqueado, 9014)
        f.AddGridR(Me.ConexionesTellaNoGrid, "Usuario", zModTipos.TipoRes.Bloqueado, "***")
        f.AddGridR(Me.ConexionesTellaNoGrid, "Password", zModTipos.TipoRes.Bloqueado, "***")

        f.AddGrid(Me.MonitoresEstadoTellaNoGrid)
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Codigo", zModTipos.TipoRes.Bloqueado)
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "TipoConexion", zModTipos.TipoRes.Bloqueado, 5)
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Activa", , True)
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Direccion")
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Descripcion")
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Puerto", zModTipos.TipoRes.Bloqueado, 9013)
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Usuario", zModTipos.TipoRes.Bloqueado, "***")
        f.AddGridR(Me.MonitoresEstadoTellaNoGrid, "Password", zModTipos.TipoRes.Bloqueado, "***")

        f.AddGrid(Me.MonitoresConsultaTellaNoGrid)
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Codigo", zModTipos.TipoRes.Bloqueado)
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "TipoConexion", zModTipos.TipoRes.Bloqueado, 5)
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Activa", , True)
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Direccion")
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Descripcion")
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Puerto", zModTipos.TipoRes.Bloqueado, 9013)
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Usuario", zModTipos.TipoRes.Bloqueado, "***")
        f.AddGridR(Me.MonitoresConsultaTellaNoGrid, "Password", zModTipos.TipoRes.Bloqueado, "***")

        f.Add(Me.AutoscrollComandaRemota)

        ' The column keys carry no accents, so once the grids are registered, the Direccion and
        ' Descripcion headers in each grid's first band get accented captions.
        Dim Banda As Infragistics.Win.UltraWinGrid.UltraGridBand = Me.MonitoresEstadoTellaNoGrid.DisplayLayout.Bands(0)
        Banda.Columns("Direccion").Header.Caption = "Dirección"
        Banda.Columns("Descripcion").Header.Caption = "Descripción"

        Dim Banda2 As Infragistics.Win.UltraWinGrid.UltraGridBand = Me.ConexionesTellaNoGrid.DisplayLayout.Bands(0)
        Banda2.Columns("Direccion").Header.Caption = "Dirección"
        Banda2.Columns("Descripcion").Header.Caption = "Descripción"

        Dim Banda3 As Infragistics.Win.UltraWinGrid.UltraGridBand = Me.MonitoresConsultaTellaNoGrid.DisplayLayout.Bands(0)
        Banda3.Columns("Direccion").Header.Caption = "Dirección"
        Banda3.Columns("Descripcion").Header.Caption = "Descripción"

        ' Windows Media Player volume runs from 0 to 100, so this is full volume.
        AxWindowsMediaPlayer.settings.volume = 100

    End Sub

#End Region

End Class
