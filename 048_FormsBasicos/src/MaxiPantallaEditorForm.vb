Imports Infragistics.Win.UltraWinMaskedEdit
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win

Partial Public Class MaxiPantallaEditorForm
    Inherits zFormBase

    ''' <summary>
    ''' Stored as Short, with values 0 to 3 in declaration order.
    ''' </summary>
    Private Enum EditorMode As Short
        Mode0
        Mode1
        Mode2
        Mode3
    End Enum

    Private bInsert As Boolean
    Private ModAcc As EditorMode
    Private IndiceActual As Integer
    Private PLuOri_REO As CapaUtil.zPLU
    Private TeclaSeleccionada As zLaTecla
    Private ReadOnly TablaTeclas As Hashtable
    Private EditarImagenPulVis As Boolean = False

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Applies the current language to the form. Generic resources go first, and the explicit texts
    ''' below come later, so they are the final values for those controls.
    ''' </summary>
    Public Sub AplicarRecursos()

        Dim eRecursosBasicos As List(Of cRecursoIdiomaCliente)

        '*******************************************************************
        'Aplicación multilenguaje de los recurso de cabecera de la ventana
        '*******************************************************************

        zAplicarRecursosBasicos(Me, ZERP_Idioma.IdiomaAplicacion, ZERP_Idioma.FuenteLetraPpal)

        ' Resources are looked up by client, language and the executable's name without folder or
        ' extension, e.g. Editor.exe gives Editor.
        eRecursosBasicos = ZERP_Idioma.zObtenerRecursoBasicoCliente(ZERP_Usuario.Cliente, ZERP_Idioma.IdiomaAplicacion, System.IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath))

        '*******************************************************************
        'BOTONES DE LA BARRA DE MENUS
        '*******************************************************************
        OptionsToolStrip.ListaRecursos_A_Localizar.Clear()

        'Elemento de ToolStripButton
        Me.OptionsToolStrip.Items("ToolStripButtonCopiar").ToolTipText = ZERP_Traduc.zLang(30594)
        Me.OptionsToolStrip.Items("BuscarArticulosGeneral").ToolTipText = ZERP_Traduc.zLang(22217, ZERP_Configuracion.zNombrePlu(2))
        Me.OptionsToolStrip.Items("BuscarPlus").ToolTipText = ZERP_Traduc.zLang(30595, ZERP_Configuracion.zNombrePlu(2))
        Me.OptionsToolStrip.Items("ToolStripButtonCopiar").Text = ZERP_Traduc.zLang(30596)


        '********************************************************************************
        'ETIQUETAS
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(30597), Me.Label1)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(30598), Me.Label2)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(30599), Me.Label5)
        ' Both line labels share one resource text.
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(30599), Me.Label3)

        '********************************************************************************
        ' BOTONES
        '********************************************************************************
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(101), Me.ButtonCambiarTecla)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(100), Me.ChangeRowButton)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(102), Me.ChangeColumnButton)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(152), Me.ReorderButton)
        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(163), Me.ButtonMaxipantalla)

        zAplicarRecursoControlWinForm(ZERP_Traduc.zLang(282), Me.ClearKeyButton)


        '--> Fin Aplicacion de idioma

        zActualizarRecursosPersonlizados()

        ' These captions are set after zActualizarRecursosPersonlizados, so that call cannot
        ' replace them.
        Me.KeyChangeGroupBox.Text = ZERP_Traduc.zLang(30602)
        Me.MaxiPantallaLinkGroupBox.Text = ZERP_Traduc.zLang(30603)
        Me.PreviewGroupBox.Text = ZERP_Traduc.zLang(30604)
        Me.Text = ZERP_Traduc.zLang(30605)
        ' Replaces the BuscarPlus tooltip set above, so this later text is the one shown.
        Me.OptionsToolStrip.Items.Item("BuscarPlus").ToolTipText = ZERP_Traduc.zLang(30608, ZERP_Configuracion.zNombrePlu(2))


        ' Only the display texts change. The stored Tipo_Visualizacion values 0, 1 and 2 from the
        ' designer stay as they are.
        With PlusTypeOptionSet
            .Items("0").DisplayText = ZERP_Traduc.zLang(711)
            .Items("1").DisplayText = ZERP_Traduc.zLang(712)
            .Items("2").DisplayText = ZERP_Traduc.zLang(713)
        End With

    End Sub

End Class
