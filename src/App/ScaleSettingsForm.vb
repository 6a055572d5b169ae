' Fills in the visible text of a scale configuration form from translated strings, so its labels,
' group boxes, option lists, tabs and buttons appear in the current language. All of the work
' happens in one override of the base form's translation routine. It first lets the base class
' translate, then sets each control's text by passing a numeric id to Traduc. Many controls share
' an id, so one translated string feeds several captions. The routine uses every control by name,
' so each must already exist, and the option lists and tabs must already hold the positions and
' keys it reads.
Imports CapaUtil
Imports System.IO.Ports
Imports CapaDatos_Comunicaciones
Imports CapaDatos.MtoPerifericos
Imports Traducs
Imports CapaDatos
Imports Newtonsoft
Imports Perifericos
Imports CapaRecursos

Partial Public Class ScaleSettingsForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Because these buttons are declared WithEvents, Handles clauses in the class can attach to
    ''' their events, and assigning a new button to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ConfirmButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ResetButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CancelButton2 As CapaUtil.TellaNoBotonClick

    ''' <summary>
    ''' MyBase runs first, so any caption the base class sets on a control named here is replaced by
    ''' the assignment below, because the later one wins.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        MyBase.TraducirFormulario()
        Me.ScaleGroup.Text = Traduc(714)
        Me.CancelButton.Text = Traduc(715)
        Me.ActivationLabel.Text = Traduc(716)
        Me.PFN_IdentificadorLabel.Text = Traduc(537)
        Me.GroupBox5.Text = Traduc(718)
        Me.ActivationEndLabel.Text = Traduc(719)
        Me.ArticlesEndLabel.Text = Traduc(719)
        Me.AmountEndLabel.Text = Traduc(719)
        Me.UnitsEndLabel.Text = Traduc(719)
        Me.ActivationStartLabel.Text = Traduc(720)
        Me.ArticlesStartLabel.Text = Traduc(720)
        Me.AmountStartLabel.Text = Traduc(720)
        Me.UnitsStartLabel.Text = Traduc(720)
        Me.PortLabel.Text = Traduc(722)
        Me.LblTerminal.Text = Traduc(723)
        Me.BaudLabel.Text = Traduc(726)
        ' The items are picked by position, so the list needs at least two entries, and their
        ' order decides which caption goes on which option.
        Me.Gramos_kilos.Items(0).DisplayText = Traduc(724)
        Me.Gramos_kilos.Items(1).DisplayText = Traduc(725)
        Me.GroupBox3.Text = Traduc(710)
        Me.GroupBox1.Text = Traduc(710)
        Me.GroupBox13.Text = Traduc(710)
        Me.GroupBox4.Text = Traduc(728)
        Me.CodeGroup.Text = Traduc(728)
        Me.GroupBox15.Text = Traduc(728)
        Me.GroupBox12.Text = Traduc(718)
        Me.GroupBox12.Text = Traduc(718)
        Me.ItemGroup.Text = Traduc(718)
        Me.GroupBox6.Text = Traduc(360)
        Me.GroupBox10.Text = Traduc(360)
        Me.GroupBox14.Text = Traduc(360)
        Me.Label6.Text = Traduc(719)
        Me.Label10.Text = Traduc(719)
        Me.Label12.Text = Traduc(719)
        Me.Label8.Text = Traduc(719)
        Me.Label7.Text = Traduc(720)
        Me.Label11.Text = Traduc(720)
        Me.Label13.Text = Traduc(720)
        Me.Label9.Text = Traduc(720)
        Me.Label5.Text = Traduc(716)
        Me.Gramos_kilos2.Items(0).DisplayText = Traduc(724)
        Me.Gramos_kilos2.Items(1).DisplayText = Traduc(725)

        Me.Label17.Text = Traduc(719)
        Me.Label19.Text = Traduc(719)
        Me.Label21.Text = Traduc(719)
        Me.Label23.Text = Traduc(719)
        Me.Label18.Text = Traduc(720)
        Me.Label22.Text = Traduc(720)
        Me.Label24.Text = Traduc(720)
        Me.Label20.Text = Traduc(720)
        Me.Label16.Text = Traduc(716)
        Me.Gramos_kilos3.Items(0).DisplayText = Traduc(724)
        Me.Gramos_kilos3.Items(1).DisplayText = Traduc(725)

        ' The tabs are looked up by string key, so each key must match a tab defined on MainTabs;
        ' both linked tabs get the same caption from id 13199.
        Me.MainTabs.Tabs("Enlazadas").Text = Traduc(13199)
        Me.MainTabs.Tabs("Enlazadas-HOS").Text = Traduc(13199)
        Me.MainTabs.Tabs("NoEnlazadas").Text = Traduc(13200)
        Me.MainTabs.Tabs("FicheroEmisor").Text = Traduc(13926)
        Me.MainTabs.Tabs("Fichero").Text = Traduc(13927)

        Me.GroupBox9.Text = Traduc(13927)
        Me.ReceiverGroup.Text = Traduc(13926)
        Me.Label1.Text = Traduc(13202)
        Me.Fichero_Tipo_Balanza_EmisorLabel.Text = Traduc(13202)
        Me.Label2.Text = Traduc(2297)
        Me.Fichero_Ruta_EmisorLabel.Text = Traduc(2297)
        Me.Label3.Text = Traduc(13203)
        Me.Label4.Text = Traduc(13204)
        Me.Fichero_CadenaActivacion_ReceptorLabel.Text = Traduc(13928)
        Me.Fichero_CadenaActivacion_EmisorLabel.Text = Traduc(13928)
        Me.Label25.Text = Traduc(13205)
        Me.Label14.Text = Traduc(13206)
        Me.Label15.Text = Traduc(13207)
        Me.ActivationLabel2.Text = Traduc(13883)
        ' This list is indexed from 0 to 6, so it must hold at least seven entries, and each
        ' entry's position fixes which translated caption it shows.
        Me.Tipo_Balanza_Enlazada.Items(0).DisplayText = Traduc(13885)
        Me.Tipo_Balanza_Enlazada.Items(1).DisplayText = Traduc(13886)
        Me.Tipo_Balanza_Enlazada.Items(2).DisplayText = Traduc(13887)
        Me.Tipo_Balanza_Enlazada.Items(3).DisplayText = Traduc(13876)
        Me.Tipo_Balanza_Enlazada.Items(4).DisplayText = Traduc(21058)
        Me.Tipo_Balanza_Enlazada.Items(5).DisplayText = Traduc(21064)
        Me.Tipo_Balanza_Enlazada.Items(6).DisplayText = Traduc(22511)
        ' UnitOption reuses ids 13885 and 13886 from the first two scale-type entries, so those
        ' options read the same.
        Me.UnitOption.Items(0).DisplayText = Traduc(13885)
        Me.UnitOption.Items(1).DisplayText = Traduc(13886)

        Me.ActivationGroup.Text = Traduc(13888)
        Me.ActivationGroup2.Text = Traduc(13889)
        Me.Label26.Text = Traduc(13882)
        Me.AvisarPeso1kg.Text = Traduc(15502)
        Me.Label27.Text = Traduc(13883)

        Me.EmitterGroup.Text = Traduc(714)
        Me.Label29.Text = Traduc(722)
        Me.Label28.Text = Traduc(726)
        Me.Label30.Text = Traduc(20436)

        Me.GroupBox_BalanzaPCIpesa.Text = Traduc(21065)
        Me.Label31.Text = Traduc(21066)
        Me.Label32.Text = Traduc(21067)
        Me.Label33.Text = Traduc(21068)
        Me.EpelsaGroup.Text = Traduc(21069)
        Me.Label35.Text = Traduc(722)
        Me.Label34.Text = Traduc(1473)
        Me.Label36.Text = Traduc(21070)
        Me.Label37.Text = Traduc(21071)
        Me.Label38.Text = Traduc(21072)
        Me.Label39.Text = Traduc(21073)
        Me.Label40.Text = Traduc(21074)
        Me.Label41.Text = Traduc(21075)
        Me.Label42.Text = Traduc(21076)
        ' All six labels from here down share id 21076, so they always show the same text.
        Me.Label43.Text = Traduc(21076)
        Me.Label44.Text = Traduc(21076)
        Me.HomologLabel.Text = Traduc(21076)
        Me.Label46.Text = Traduc(21076)
        Me.EpelsaLabel.Text = Traduc(21076)

        ' The buttons declared in this file get their captions here; CancelButton2 uses id 715,
        ' the same as CancelButton, so both cancel buttons read alike.
        Me.ConfirmButton.Text = Traduc(717)
        Me.CancelButton2.Text = Traduc(715)
        Me.ResetButton.Text = Traduc(13867)


        ' DibalGroup uses id 21064, the same as entry 5 of Tipo_Balanza_Enlazada, so the group's
        ' title matches that scale-type option.
        Me.DibalGroup.Text = Traduc(21064)
        Me.DibalFileGroup.Text = Traduc(22512)


    End Sub

End Class
