' Sets the captions of every control on this configuration form from numbered text lookups
' (Traduc). The form repeats its option controls for three groups (G1, G2 and G3) and for several
' numbered labels and group boxes, so most steps look up the text once for one control and copy it
' to the matching controls. The method runs the base translation first and then goes tab by tab.
' It indexes TabStrip.Tabs from 0 to 3, so the strip must have at least four tabs when this runs.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class ConfigGalvoniaForm
    Inherits zFormBase


    ''' <summary> Redefinicion para traducir los textos del formulario</summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base method runs first. If it sets any of the controls below, the values assigned
        ' here replace its text.
        MyBase.TraducirFormulario()

        '' Pestaña General.
        Activar_Modo_Demo.Text = Traduc(1114)
        ' G2 and G3 copy G1's Text instead of calling Traduc again. The three groups then always
        ' show the same caption, and changing the id on this line changes all three.
        G1_Aplicar_Hora_Feliz.Text = Traduc(1325)
        G2_Aplicar_Hora_Feliz.Text = G1_Aplicar_Hora_Feliz.Text
        G3_Aplicar_Hora_Feliz.Text = G1_Aplicar_Hora_Feliz.Text


        '' En el apartado General.

        'InfoLabelSix
        InfoLabelSix.Text = Traduc(1115)
        ' Label15 and Label25 mirror InfoLabelSix. This is the same pattern as the groups, but the
        ' copies follow a differently named control.
        Label15.Text = InfoLabelSix.Text
        Label25.Text = InfoLabelSix.Text

        'InfoLabelSeven
        InfoLabelSeven.Text = Traduc(1326)
        Label16.Text = InfoLabelSeven.Text
        Label26.Text = InfoLabelSeven.Text

        'SectionGroupBox1
        SectionGroupBox1.Text = Traduc(1327)
        GroupBox22.Text = SectionGroupBox1.Text
        GroupBox52.Text = SectionGroupBox1.Text

        'SectionGroupBox2
        SectionGroupBox2.Text = Traduc(1328)
        GroupBox13.Text = SectionGroupBox2.Text
        GroupBox42.Text = SectionGroupBox2.Text



        '' Pestaña Clientes.
        TabStrip.Tabs(0).Text = Traduc(3)
        G1_DescripcionLabel.Text = Traduc(51)                   'Descripcion.
        ' These two labels call Traduc(51) again instead of copying G1_DescripcionLabel. Changing
        ' the id on the line above therefore does not change them.
        Label27.Text = Traduc(51)
        Label28.Text = Traduc(51)
        InfoLabelTwo.Text = Traduc(1982)                        'Codigo de barra.
        ' The single lookup for InfoLabelTwo fans out to five labels, so the order matters: each
        ' label must be assigned after InfoLabelTwo.
        Label11.Text = InfoLabelTwo.Text
        Label17.Text = InfoLabelTwo.Text
        Label21.Text = InfoLabelTwo.Text
        Label6.Text = InfoLabelTwo.Text
        Label7.Text = InfoLabelTwo.Text
        InfoLabelFour.Text = Traduc(1329)                       'En el alfabeto.
        ' The same fan-out applies here. All five labels read InfoLabelFour after it has been set.
        Label13.Text = InfoLabelFour.Text
        Label18.Text = InfoLabelFour.Text
        Label23.Text = InfoLabelFour.Text
        Label5.Text = InfoLabelFour.Text
        Label8.Text = InfoLabelFour.Text

        G1_Edicion_Aut_FastFood.Text = Traduc(1330)             'Activar Edicion de fastFood automática.
        G2_Edicion_Aut_FastFood.Text = G1_Edicion_Aut_FastFood.Text
        G3_Edicion_Aut_FastFood.Text = G1_Edicion_Aut_FastFood.Text
        G1_Edicion_Aut_Menu.Text = Traduc(1331)                 'Activar Edicion de Menu automática.
        G2_Edicion_Aut_Menu.Text = G1_Edicion_Aut_Menu.Text
        G3_Edicion_Aut_Menu.Text = G1_Edicion_Aut_Menu.Text
        ' Label3 and the G1 to G3 checkboxes use different ids and are not copies of each other.
        Label3.Text = Traduc(1332)                              'Activo?
        G1_Grupo_Activo.Text = Traduc(1333)
        G2_Grupo_Activo.Text = G1_Grupo_Activo.Text
        G3_Grupo_Activo.Text = G1_Grupo_Activo.Text


        '' Pestaña Empleados.
        TabStrip.Tabs(1).Text = Traduc(1334)

        '' Pestaña Caja.
        TabStrip.Tabs(2).Text = Traduc(1335)

        '' Pestaña Impresoras.
        TabStrip.Tabs(3).Text = Traduc(1336)


        '' Pestaña FastFood.
        Label2.Text = Traduc(1337)                              'Nombre.
        InfoLabelThree.Text = Traduc(2025)                      'Color de Fondo.
        ' These five labels take InfoLabelThree's caption after it has been assigned.
        Label12.Text = InfoLabelThree.Text
        Label19.Text = InfoLabelThree.Text
        Label22.Text = InfoLabelThree.Text
        Label4.Text = InfoLabelThree.Text
        Label9.Text = InfoLabelThree.Text
        InfoLabelFive.Text = Traduc(2031)                       'Color de Texto.
        ' InfoLabelEight is a copy of InfoLabelFive, not a separate lookup.
        InfoLabelEight.Text = InfoLabelFive.Text
        Label10.Text = InfoLabelFive.Text
        Label14.Text = InfoLabelFive.Text
        Label20.Text = InfoLabelFive.Text
        Label24.Text = InfoLabelFive.Text
        ' The numbering runs in reverse. StatusLabel5 gets the looked-up text plus " 1", and
        ' StatusLabel1 gets it plus " 5". Swapping control names would reorder the visible column
        ' numbers.
        StatusLabel5.Text = Traduc(906) & " 1"            'Columnas.
        StatusLabel4.Text = Traduc(906) & " 2"
        StatusLabel3.Text = Traduc(906) & " 3"
        StatusLabel2.Text = Traduc(906) & " 4"
        StatusLabel1.Text = Traduc(906) & " 5"


        '' Pestaña Cobro Comensales.

        G1_Modo_Nombres_LargosTellaNoEditorCheck.Text = Traduc(1343)
        ' This is the usual copy from G1 to G2 and G3.
        G2_Modo_Nombres_LargosTellaNoEditorCheck.Text = G1_Modo_Nombres_LargosTellaNoEditorCheck.Text
        G3_Modo_Nombres_LargosTellaNoEditorCheck.Text = G1_Modo_Nombres_LargosTellaNoEditorCheck.Text

        InfoLabelOne.Text = Traduc(1344)                                                'Visualizacion de Coment. por Posicion
        Label1.Text = Traduc(1345)
        GroupBox2.Text = Traduc(1346)
        G1_Peticion_Comensales.Text = Traduc(1348)
        G2_Peticion_Comensales.Text = G1_Peticion_Comensales.Text
        G3_Peticion_Comensales.Text = G1_Peticion_Comensales.Text
        ' This id is looked up once and mirrored to G2 and G3, like its neighbours.
        G1_Obligatorio_EntrarComensales.Text = Traduc(20538)
        G2_Obligatorio_EntrarComensales.Text = G1_Obligatorio_EntrarComensales.Text
        G3_Obligatorio_EntrarComensales.Text = G1_Obligatorio_EntrarComensales.Text
        G1_Peticion_Cambio.Text = Traduc(1349)
        G2_Peticion_Cambio.Text = G1_Peticion_Cambio.Text
        G3_Peticion_Cambio.Text = G1_Peticion_Cambio.Text


        '' Aspecto Ticket.
        G1_Ticket_Barra.Text = Traduc(1124)
        G2_Ticket_Barra.Text = G1_Ticket_Barra.Text
        G3_Ticket_Barra.Text = G1_Ticket_Barra.Text
        G1_Ticket_Mesa.Text = Traduc(1125)
        G2_Ticket_Mesa.Text = G1_Ticket_Mesa.Text
        G3_Ticket_Mesa.Text = G1_Ticket_Mesa.Text


        '' Módulo de Manos Libres.
        GroupBox12.Text = Traduc(1350)
        ' GroupBox7 and SectionGroupBox3 share GroupBox12's caption.
        GroupBox7.Text = GroupBox12.Text
        SectionGroupBox3.Text = GroupBox12.Text

        TerminalLabel.Text = Traduc(450)                                                'Dispositivo.
        G1_Visualizar_Nivel_Comandas.Text = Traduc(2137)
        ' G2 and G3 repeat G1's caption for the same option.
        G2_Visualizar_Nivel_Comandas.Text = G1_Visualizar_Nivel_Comandas.Text
        G3_Visualizar_Nivel_Comandas.Text = G1_Visualizar_Nivel_Comandas.Text
        G1_Pago_DirectoCheckBox.Text = Traduc(2062)
        G2_Pago_DirectoCheckBox.Text = G1_Pago_DirectoCheckBox.Text
        G3_Pago_DirectoCheckBox.Text = G1_Pago_DirectoCheckBox.Text
        G1_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text = Traduc(2048)
        ' The long checkbox names follow the same rule: G1 is translated, and G2 and G3 copy it.
        G2_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text = G1_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text
        G3_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text = G1_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox.Text

    End Sub
End Class
