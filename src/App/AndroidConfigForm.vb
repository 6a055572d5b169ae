<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AndroidConfigForm
    Inherits CapaUtil.zFormBase

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so assigning a new instance to one moves its
    ''' Handles-clause handlers to that instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TabEditor As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' SharedTabPage is an UltraTabSharedControlsPage, which the Infragistics tab control uses for
    ''' controls that show on every tab. Each of these fields is Friend, so any code in the same
    ''' assembly can reach the control directly, not only this form.
    ''' </summary>
    Friend WithEvents SharedTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Only two per-tab page controls are declared, so code that addresses tab content by page
    ''' expects just a first and a second page.
    ''' </summary>
    Friend WithEvents FirstTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SecondTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' GroupBoxOne and the plain Labels after it are standard WinForms controls, unlike most fields
    ''' here, which use the CapaUtil wrapper types.
    ''' </summary>
    Friend WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents LabelOne As System.Windows.Forms.Label
    Friend WithEvents LabelThree As System.Windows.Forms.Label
    ''' <summary>
    ''' The nine search buttons One to Nine are declared in a single run. Nothing in these
    ''' declarations ties a button to a label or editor; any such link has to be set elsewhere.
    ''' </summary>
    Friend WithEvents SearchButtonOne As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonTwo As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonThree As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonFour As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonFive As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonSix As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonSeven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonEight As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents SearchButtonNine As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' The associated labels One to Nine follow the search buttons with the same suffixes. The
    ''' matching names are only a naming pattern, so the pairing must be checked where the controls
    ''' are wired.
    ''' </summary>
    Friend WithEvents AssociatedLabelOne As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelTwo As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelThree As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelFour As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelFive As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelSix As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelSeven As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelEight As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AssociatedLabelNine As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Group boxes are declared out of numeric order here (Eight and Nine before Seven), so the
    ''' declaration order says nothing about layout or tab order.
    ''' </summary>
    Friend WithEvents GroupBoxEight As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxNine As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' From Ten to Twelve each search button is declared directly before the associated label with
    ''' the same suffix, while Thirteen to Seventeen put the label first.
    ''' </summary>
    Friend WithEvents SearchButtonTen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelTen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonEleven As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelEleven As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonTwelve As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelTwelve As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents GroupBoxSeven As System.Windows.Forms.GroupBox
    Friend WithEvents AssociatedLabelThirteen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonThirteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelFourteen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonFourteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelFifteen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonFifteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelSixteen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonSixteen As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents AssociatedLabelSeventeen As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents SearchButtonSeventeen As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' ClickButtonOne and ClickButtonTwo use the CapaUtil click-button type, which is a different
    ''' type from the search buttons declared above.
    ''' </summary>
    Friend WithEvents ClickButtonOne As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButtonTwo As CapaUtil.TellaNoBotonClick
    ''' <summary>
    ''' ValueLabelOne to Fourteen are plain WinForms Labels. They are split across two runs, with
    ''' ClickButtonThree and Four declared between Nine and Ten.
    ''' </summary>
    Friend WithEvents ValueLabelOne As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTwo As System.Windows.Forms.Label
    Friend WithEvents ValueLabelThree As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFour As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFive As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSix As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSeven As System.Windows.Forms.Label
    Friend WithEvents ValueLabelEight As System.Windows.Forms.Label
    Friend WithEvents ValueLabelNine As System.Windows.Forms.Label
    Friend WithEvents ClickButtonThree As CapaUtil.TellaNoBotonClick
    Friend WithEvents ClickButtonFour As CapaUtil.TellaNoBotonClick
    Friend WithEvents ValueLabelTen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelEleven As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTwelve As System.Windows.Forms.Label
    Friend WithEvents ValueLabelThirteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFourteen As System.Windows.Forms.Label
    ''' <summary>
    ''' ConfigBindingSource is a WinForms BindingSource. Bound controls follow its current position,
    ''' so moving that position or changing its DataSource changes what every control bound through
    ''' it shows.
    ''' </summary>
    Friend WithEvents ConfigBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ConfigDataSet is the typed dataset whose nested row type is used for HandyWorkGroupRow at
    ''' the end of the class. A row held there therefore belongs to this dataset class's table.
    ''' </summary>
    Friend WithEvents ConfigDataSet As CapaDatos.DsConfigAndroid
    ''' <summary>
    ''' There are nine IP editors, nine required-group editors and nine waiter editors, declared out
    ''' of numeric order. Any per-slot change must touch all three sets by name, not by position.
    ''' </summary>
    Friend WithEvents HandyIpEditorOne As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The IP editors use the text editor type, while the group and waiter editors of the same
    ''' slots use the numeric type, so IP values are handled as text rather than numbers.
    ''' </summary>
    Friend WithEvents HandyIpEditorNine As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorEight As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorSeven As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorSix As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorFive As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorFour As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorThree As CapaUtil.TellaNoEditorTexto
    Friend WithEvents HandyIpEditorTwo As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The One to Nine suffixes are what ties a required-group editor to the IP editor and waiter
    ''' editor of the same slot. Renaming one member breaks that match.
    ''' </summary>
    Friend WithEvents RequiredGroupEditorTwo As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' RequiredGroupEditorOne is declared after Two. The rest of this set (Nine down to Three)
    ''' appears further down, after MainPanel.
    ''' </summary>
    Friend WithEvents RequiredGroupEditorOne As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TerminalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryCaptionLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' TerminalSearchButton and TerminalNumericEditor are declared together, but declaration alone
    ''' does not connect them.
    ''' </summary>
    Friend WithEvents TerminalSearchButton As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents TerminalNumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' ListenPortEditor is numeric and ListenIpEditor, declared much further down, is a text
    ''' editor. Changes to the listen endpoint must look at both fields.
    ''' </summary>
    Friend WithEvents ListenPortEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Together with One and Two declared above, these complete the nine required-group editors,
    ''' listed here in descending order.
    ''' </summary>
    Friend WithEvents RequiredGroupEditorNine As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorEight As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorSeven As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorSix As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorFive As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorFour As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredGroupEditorThree As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' WaiterRequiredEditorOne comes first, then Nine down to Two, which matches the ordering of
    ''' the IP editor set.
    ''' </summary>
    Friend WithEvents WaiterRequiredEditorOne As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorNine As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorEight As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorSeven As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorSix As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorFive As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorFour As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorThree As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents WaiterRequiredEditorTwo As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' The TellaNoEditorCheck fields are wrapper check editors. ExtraCheckBox further down is the
    ''' only field typed as a plain WinForms CheckBox, so it should not be handled like these.
    ''' </summary>
    Friend WithEvents DemoModeCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents HappyHourApplyCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GuestRequestCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ChangeRequestCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraNumericEditorTwo As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' PrinterBarcodeTicketEditor uses the numeric editor type, so the value it edits is a number,
    ''' not text.
    ''' </summary>
    Friend WithEvents PrinterBarcodeTicketEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents DesignAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents ExtraAssociatedLabel As CapaUtil.TellaNoLabelAsociado
    ''' <summary>
    ''' Only Two to Five are declared here, so room-group code that loops over slots must not assume
    ''' an editor for every number.
    ''' </summary>
    Friend WithEvents RoomGroupEditorFive As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoomGroupEditorFour As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoomGroupEditorThree As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RoomGroupEditorTwo As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' The extra numeric editors are spread through the class: one without a suffix, then Two,
    ''' Three and Four, each declared in a different place.
    ''' </summary>
    Friend WithEvents ExtraNumericEditorThree As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents GroupBoxTwo As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTwentySeven As System.Windows.Forms.Label
    Friend WithEvents ListenIpEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents DescriptionLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents FastFoodAutoEditCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBoxSix As System.Windows.Forms.GroupBox
    Friend WithEvents ExtraGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ExtraOptionEditor and ExtraOptionEditorTwo are the only fields of the CapaUtil option-editor
    ''' type.
    ''' </summary>
    Friend WithEvents ExtraOptionEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents NoEmployeeChangeByOperationCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraLabelOne As System.Windows.Forms.Label
    Friend WithEvents ExtraNumericEditorFour As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents RequiredEnterGuestsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraLabelTwo As System.Windows.Forms.Label
    ''' <summary>
    ''' OptionsFlowPanel is a FlowLayoutPanel, which places its child controls in the order they are
    ''' added to it. Reordering that addition moves the controls on screen.
    ''' </summary>
    Friend WithEvents OptionsFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents AndroidAppNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraOptionEditorTwo As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' Three grids are declared: MainGrid, PaymentGrid and SecondGrid. Each has a BindingSource
    ''' field with a matching name, but which grid uses which source is set where the controls are
    ''' configured, not here.
    ''' </summary>
    Friend WithEvents MainGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' OrangeButton comes from CapaRecursos, unlike the CapaUtil buttons. It is the only
    ''' BotonNaranja field, so handlers for it are separate from those of the other buttons.
    ''' </summary>
    Friend WithEvents OrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents GroupDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents GridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExtraCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PaymentGrid As CapaUtil.TellaNoGrid
    ''' <summary>
    ''' PaymentBindingSource is one of four BindingSource fields. Each one keeps its own current
    ''' position, so moving one does not move the others.
    ''' </summary>
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExtraGroupBoxTwo As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' UsePosPaymentMethodsCheck is declared next to PaymentGrid and PaymentBindingSource, but
    ''' these declarations hold no binding or handler between them.
    ''' </summary>
    Friend WithEvents UsePosPaymentMethodsCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents SecondGrid As CapaUtil.TellaNoGrid
    Friend WithEvents SecondBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' ExtraCheckTwo and the two group boxes after it close the control list. Any new control field
    ''' added to this partial class also needs WithEvents if it is to take Handles-clause handlers.
    ''' </summary>
    Friend WithEvents ExtraCheckTwo As CapaUtil.TellaNoEditorCheck
    Friend WithEvents ExtraGroupBoxThree As System.Windows.Forms.GroupBox
    Friend WithEvents ExtraGroupBoxFour As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' This row is a plain field, not WithEvents, so no Handles clause can react to it. It is
    ''' Nothing until a value is assigned, and it is private, so only members of this class can set
    ''' or read it.
    ''' </summary>
    Private HandyWorkGroupRow As CapaDatos.DsConfigAndroid.Config_Handys_GrupoDeTrabajoRow

End Class
