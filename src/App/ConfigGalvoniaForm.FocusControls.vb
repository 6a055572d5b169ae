' Passes 111 of the form's controls to x.Add, one call per control, in a fixed order: four general
' controls, nine handset rows of three, five printer stations, then three blocks of twenty-five
' for G1, G2 and G3. Every call passes CapaUtil.zModTipos.TipoRes.Ninguna second and Nothing
' fourth. Only the third argument varies: Decimal 1 for the nine Grupo_Obligatorio controls,
' Decimal 0 for the six Num_Plantilla and Num_Perfil_DepArt controls, and Nothing for the rest.
' Being Private, it can be called only from code of ConfigGalvoniaForm, including its other
' partial declarations.
Partial Class ConfigGalvoniaForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The calls run strictly top to bottom, so x receives the controls in exactly the source order
    ''' below. Moving a line changes that sequence, a control left out here is never passed, and
    ''' calling this twice on one instance passes every control a second time.
    ''' </summary>
    Private Sub RegisterFocusControls(ByVal x As CapaUtil.zClsFoco)
        x.Add(Terminal, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Activar_Modo_Demo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ComboEditor, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Puerto_Serie, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Nine rows follow, one per index 1 to 9, each passing Num_Serie_HandyN,
        ' Grupo_ObligatorioN and Camarero_ObligatorioN in that order. Adding a row means adding
        ' all three calls with the same arguments, including 1D on the Grupo_Obligatorio line.
        x.Add(Num_Serie_Handy1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The D suffix makes 1D a Decimal literal, so x.Add receives Decimal 1 here, not Integer
        ' 1.
        x.Add(Grupo_Obligatorio1, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio2, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio3, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio4, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio5, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy6, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio6, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio6, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy7, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio7, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio7, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy8, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio8, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio8, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Num_Serie_Handy9, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio9, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio9, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The printer station controls come after all nine handset rows and before any group
        ' block.
        x.Add(Printer_Station1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Printer_Station2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Printer_Station3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Printer_Station4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Printer_Station5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Each group block has the same shape: Grupo_Activo, the unprefixed TextEditor with the
        ' group's number, eighteen more prefixed controls, then five Salon controls. Keeping G1,
        ' G2 and G3 parallel means adding a matching line to each block.
        x.Add(G1_Grupo_Activo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' TextEditor1 carries no G1_ prefix, so a search for G1_ misses it, yet by position it
        ' belongs to this block.
        x.Add(TextEditor1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Within a group, only Num_Plantilla and Num_Perfil_DepArt get a numeric third argument,
        ' and it is Decimal zero rather than the one used for Grupo_Obligatorio.
        x.Add(G1_Num_Plantilla, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G1_Num_Perfil_DepArt, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G1_Peticion_Comensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Obligatorio_EntrarComensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Aplicar_Hora_Feliz, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Edicion_Aut_Menu, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Edicion_Aut_FastFood, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Peticion_Cambio, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Modo_Nombres_LargosTellaNoEditorCheck, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Visualizar_Nivel_Comandas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Pago_DirectoCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The barra and mesa settings each come as three consecutive calls (ticket, printer,
        ' comprobante printer), with the barra trio always before the mesa trio.
        x.Add(G1_Ticket_Barra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Impresora_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Impresora_Comprobante_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Ticket_Mesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Impresora_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Impresora_Comprobante_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(G1_Salon1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Salon2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Salon3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Salon4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G1_Salon5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' G2 matches G1 call for call, with the same third arguments in the same positions; only
        ' the prefix and TextEditor2 differ.
        x.Add(G2_Grupo_Activo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(TextEditor2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Num_Plantilla, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G2_Num_Perfil_DepArt, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G2_Peticion_Comensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Obligatorio_EntrarComensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Aplicar_Hora_Feliz, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Edicion_Aut_Menu, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Edicion_Aut_FastFood, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Peticion_Cambio, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Modo_Nombres_LargosTellaNoEditorCheck, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Visualizar_Nivel_Comandas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Pago_DirectoCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Ticket_Barra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Impresora_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Impresora_Comprobante_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Ticket_Mesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Impresora_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Impresora_Comprobante_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        x.Add(G2_Salon1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Salon2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Salon3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Salon4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G2_Salon5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' G3 repeats the layout; its Salon lines follow the ticket lines without a gap, but the
        ' call order matches G1 and G2.
        x.Add(G3_Grupo_Activo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(TextEditor3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Num_Plantilla, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G3_Num_Perfil_DepArt, CapaUtil.zModTipos.TipoRes.Ninguna, 0D, Nothing)
        x.Add(G3_Peticion_Comensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Obligatorio_EntrarComensales, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Aplicar_Hora_Feliz, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Edicion_Aut_Menu, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Edicion_Aut_FastFood, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Peticion_Cambio, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Modo_Nombres_LargosTellaNoEditorCheck, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Visualizar_Nivel_Comandas, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Pago_DirectoCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Ticket_Barra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Impresora_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Impresora_Comprobante_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Ticket_Mesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Impresora_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Impresora_Comprobante_TicMesa, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' These five calls are the last, so the G3 Salon controls reach x after every other
        ' control listed here.
        x.Add(G3_Salon1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Salon2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Salon3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Salon4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(G3_Salon5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

    End Sub

End Class
