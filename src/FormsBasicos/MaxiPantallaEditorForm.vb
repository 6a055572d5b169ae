' Gives the editor form its translated captions, with state fields for key editing and an editor
' mode. The constructor builds the designer controls. AplicarRecursos fills the window title,
' toolbar tooltips, labels, buttons, group boxes and option-set entries with text looked up by
' numeric id through Traducs.Traducs.Traduc. It indexes controls by name, so it must run after
' InitializeComponent has created them.
Imports Infragistics.Win.UltraWinMaskedEdit
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win

Partial Public Class MaxiPantallaEditorForm
    Inherits zFormBase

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

    Public Sub AplicarRecursos()

        '*******************************************************************
        'Aplicación multilenguaje de los recurso de cabecera de la ventana
        '*******************************************************************

        MyBase.TraducirFormulario()

        '*******************************************************************
        'BOTONES DE LA BARRA DE MENUS
        '*******************************************************************
        'Elemento de ToolStripButton
        Me.OptionsToolStrip.Items("ToolStripButtonCopiar").ToolTipText = Traducs.Traducs.Traduc(30594)
        ' String.Format places the text for id 229 into the {0} slot of the template for id 22217.
        Me.OptionsToolStrip.Items("BuscarArticulosGeneral").ToolTipText = String.Format(Traducs.Traducs.Traduc(22217), Traducs.Traducs.Traduc(229))
        Me.OptionsToolStrip.Items("BuscarPlus").ToolTipText = String.Format(Traducs.Traducs.Traduc(30595), Traducs.Traducs.Traduc(229))
        ' This button gets its tooltip and its visible caption from two different ids.
        Me.OptionsToolStrip.Items("ToolStripButtonCopiar").Text = Traducs.Traducs.Traduc(30596)


        '********************************************************************************
        'ETIQUETAS
        Me.Label1.Text = Traducs.Traducs.Traduc(30597)
        Me.Label2.Text = Traducs.Traducs.Traduc(30598)
        Me.Label5.Text = Traducs.Traducs.Traduc(30599)
        ' Label3 and Label5 show the same text because both use the same id.
        Me.Label3.Text = Traducs.Traducs.Traduc(30599)

        '********************************************************************************
        ' BOTONES
        '********************************************************************************
        Me.ButtonCambiarTecla.Text = Traducs.Traducs.Traduc(101)
        Me.ChangeRowButton.Text = Traducs.Traducs.Traduc(100)
        Me.ChangeColumnButton.Text = Traducs.Traducs.Traduc(102)
        Me.ReorderButton.Text = Traducs.Traducs.Traduc(152)
        Me.ButtonMaxipantalla.Text = Traducs.Traducs.Traduc(163)

        Me.ClearKeyButton.Text = Traducs.Traducs.Traduc(282)


        '--> Fin Aplicacion de idioma

        Me.KeyChangeGroupBox.Text = Traducs.Traducs.Traduc(30602)
        Me.MaxiPantallaLinkGroupBox.Text = Traducs.Traducs.Traduc(30603)
        Me.PreviewGroupBox.Text = Traducs.Traducs.Traduc(30604)
        Me.Text = Traducs.Traducs.Traduc(30605)
        ' This replaces the BuscarPlus tooltip set earlier in this method, so this template,
        ' 30608, is the one the user sees.
        Me.OptionsToolStrip.Items.Item("BuscarPlus").ToolTipText = String.Format(Traducs.Traducs.Traduc(30608), Traducs.Traducs.Traduc(229))


        ' The three option entries are looked up by the string keys "0", "1" and "2", not by
        ' position.
        With PlusTypeOptionSet
            .Items("0").DisplayText = Traducs.Traducs.Traduc(711)
            .Items("1").DisplayText = Traducs.Traducs.Traduc(712)
            .Items("2").DisplayText = Traducs.Traducs.Traduc(713)
        End With

    End Sub

End Class
