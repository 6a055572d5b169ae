Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies the ticks in row x of _checkStates2 into the utilities rights of
    ''' AccessRights.CurrentUser. The mapping is by position, and each _profileKind has its own layout:
    ''' column n is the n-th option in the list for that kind. Adding, removing or reordering an
    ''' option in one kind's list shifts every later index in that kind's block. Each value of
    ''' _profileKind matches at most one block below. A kind matched by none of them, such as 4,
    ''' leaves every right unchanged. Within a block, any right the block does not assign keeps
    ''' whatever value AccessRights.CurrentUser already held.
    ''' </summary>
    Private Sub ApplyConfigRow(ByVal x As Integer)
        ' Kinds 1 and 3 share one layout of 80 columns, 0 to 79, so row x must hold at least 80
        ' entries for them. Nothing here catches an error. If a read fails partway, the rights
        ' already assigned above it in this block stay changed. These two kinds never assign
        ' Conexiones_OffLine.
        If _profileKind = 1 Or _profileKind = 3 Then
            ' Column 0 is the first entry of the row. In every block except kind 6, columns 0 to 5
            ' map to the same six rights in the same order, Configuracion_Basica through
            ' DisImpMatricial, so these six lines read the same in kinds 1, 3, 2, 8, 5, 7, 12, 19
            ' and 9. Kind 6 starts elsewhere: its column 0 is TermDefecto. The test above uses Or
            ' rather than OrElse. Both sides are plain comparisons of _profileKind, so evaluating
            ' both gives the same result.
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            ' Each read copies the stored cell straight into the right. No column is inverted,
            ' combined with another column or compared with the right's current value. A ticked
            ' column 1 therefore sets Configuracion_Avanzada to that cell's value even if the user
            ' already had it.
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            ' ReabrirTurnos is forced True and takes no column. Passwords continues at 6, directly
            ' after DisImpMatricial at 5. Every block except kind 6 follows this pattern; kind 6
            ' never assigns ReabrirTurnos.
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            ' Column 14 is the first index whose meaning differs between blocks. Here, and in
            ' kinds 2, 8, 5, 12, 19 and 9, it is ConfBalanzas. Kind 7 reads ConfGrabadoras from
            ' 14, and kind 6 reads ConfBalanzas from 8. Columns 0 to 13 mean the same right in
            ' every block except kind 6.
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            ' Config_Galvonia at 23 is read only by kinds 1, 3, 5, 19 and 9. Kinds 2, 8 and 12
            ' have no such slot, so their ImporExpor_Datos sits at 23. Kind 7 also lacks
            ' ConfBalanzas, so its ImporExpor_Datos sits at 22. For kinds 2, 8, 7 and 12, Galvonia
            ' keeps its previous value.
            AccessRights.CurrentUser.Utilidades_Config_Galvonia = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 24)
            ' Config_PDA is forced False, but its column is still counted. ImporExpor_Datos reads
            ' 24, Config_PGC reads 26, and 25 is never read. Deleting this line must not renumber
            ' the columns after it unless the option list also loses that slot.
            AccessRights.CurrentUser.Utilidades_Config_PDA = False
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 28)
            ' ConfigLabware is forced False in the same way. Column 29, between FusionCortesRed at
            ' 28 and ConectarRenverelClassic at 30, is never read.
            AccessRights.CurrentUser.Utilidades_ConfigLabware = False
            ' ConectarBdpClassic, ActualizarDatosDelCalT and ConfigPossControl are 30, 31 and 32
            ' here. In kinds 2 and 8 they are 27, 28 and 29, three lower: one for the Galvonia
            ' slot at 23 and one each for the unread columns 25 and 29.
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 32)
            ' Multiempresa makes a handy landmark when comparing layouts. It is 33 here and in
            ' kinds 5 and 9, 34 in kind 19, 31 in kind 12, 30 in kinds 2 and 8, and 29 in kind 7.
            ' Each difference comes from the slots a layout adds or lacks before this point.
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 38)
            ' CopiasProgramadas at 39 is also 39 in kind 5. Kind 5 inserts ConfigPuestaACero right
            ' after it, so from ConfigLectorTarjetas onward kind 5 reads one column higher than
            ' this block.
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 42)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 43)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 44)
            ' ConfigAndroid is assigned only for kinds 1, 3, 5, 19 and 9. Kinds 2, 8, 7, 12 and 6
            ' have no slot for it, and for them it keeps its previous value.
            AccessRights.CurrentUser.Utilidades_ConfigAndroid = _checkStates2(x, 45)
            ' ConfigCartaElectronica at 46 is read only by kinds 1, 3 and 5. Kinds 19 and 9 have
            ' no such slot and put Config_Jalterix next to ConfigAndroid instead, at 47 and 46.
            ' For every other kind, CartaElectronica keeps its previous value.
            AccessRights.CurrentUser.Utilidades_ConfigCartaElectronica = _checkStates2(x, 46)
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 47)
            ' Config_SegurWifi is read only by kinds 1, 3, 5, 19 and 9. In each of those blocks it
            ' sits directly before ConfigMensajeria: 48 and 49 here, 49 and 50 in kinds 5 and 9,
            ' 50 and 51 in kind 19.
            AccessRights.CurrentUser.Utilidades_Config_SegurWifi = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 49)
            ' LineReport is forced False and its column, 50, is skipped: ConfigMensajeria reads 49
            ' and ResolucionPantalla reads 51. Every block except kind 6 forces LineReport False
            ' and leaves one unread column at this point in its list.
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 51)
            ' Est_castaElectronica is read only by kinds 1, 3, 5, 19 and 9, each time directly
            ' after ResolucionPantalla. The other long blocks go straight from ResolucionPantalla
            ' to Config_Vending (kinds 2 and 12) or to ConfigSuTurno (kinds 8 and 7).
            AccessRights.CurrentUser.Utilidades_Est_castaElectronica = _checkStates2(x, 52)
            ' Config_Vending is assigned for kinds 1, 3, 2, 5, 12, 19 and 9. Kinds 8, 7 and 6 have
            ' no slot for it, so for them it keeps its previous value.
            AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 53)
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 55)
            ' ConfigJalsavelnda and ArrancarPararJalsavelnda are read only by kinds 1, 3 and 5, at
            ' 56 and 57 here and 57 and 58 in kind 5. In kinds 19 and 9, ConfigNoMasTickets
            ' follows ConfigContadorInformes directly because this pair is missing.
            AccessRights.CurrentUser.Utilidades_ConfigJalsavelnda = _checkStates2(x, 56)
            AccessRights.CurrentUser.Utilidades_ArrancarPararJalsavelnda = _checkStates2(x, 57)
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 58)
            ' Config_WinHandy and ConfigLapsopay are read only by kinds 1, 3, 5, 19 and 9.
            ' WinHandy sits between ConfigNoMasTickets and WebLink, and Lapsopay sits between
            ' WebLink and DatosEmpresa_CP. Shorter layouts place those neighbours next to each
            ' other.
            AccessRights.CurrentUser.Utilidades_Config_WinHandy = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_ConfigLapsopay = _checkStates2(x, 61)
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 65)
            ' The three TicketBAI rights come as three adjacent columns in this order in every
            ' block, kind 6 included. They are 66 to 68 here, 57 to 59 in kind 2, 54 to 56 in kind
            ' 8, 67 to 69 in kind 5, 55 to 57 in kind 7, 58 to 60 in kind 12, 66 to 68 in kind 19,
            ' 65 to 67 in kind 9, and 12 to 14 in kind 6.
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 66)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 67)
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 68)
            ' ConfigSyleNex at 69 is read only by kinds 1, 3 and 5, between VisorTicketBAI and
            ' VisorBorradosBD. In kinds 19 and 9 VisorBorradosBD follows VisorTicketBAI directly,
            ' which lowers their later columns by one against this block.
            AccessRights.CurrentUser.Utilidades_ConfigSyleNex = _checkStates2(x, 69)
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 70)
            ' Gstock and CoverManager are read only by kinds 1, 3, 5, 19 and 9, directly after
            ' VisorBorradosBD. In kinds 2, 8, 7 and 12, FacturasSustitutivas follows
            ' VisorBorradosBD instead, and these two rights keep their previous values.
            AccessRights.CurrentUser.Utilidades_Gstock = _checkStates2(x, 71)
            AccessRights.CurrentUser.Utilidades_CoverManager = _checkStates2(x, 72)
            ' The seven rights from FacturasSustitutivas to ConfigAdhoc take consecutive columns
            ' in this order at the end of every block except kind 6. They are 73 to 79 here, 61 to
            ' 67 in kind 2, 58 to 64 in kind 8, 74 to 80 in kind 5, 59 to 65 in kind 7, 62 to 68
            ' in kind 12, 72 to 78 in kind 19, and 71 to 77 in kind 9.
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 73)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 74)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 75)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 76)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 77)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 78)
            ' ConfigAdhoc is the last column for kinds 1 and 3. An option appended to their list
            ' would be column 80.
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 79)
        End If


        ' Kinds 2 and 8 share columns 0 to 42 and split at Config_Jalterix. Their layout has no
        ' Galvonia, PDA or Labware slots, so the shared part runs lower than in kinds 1 and 3.
        ' ImporExpor_Datos is 23 instead of 24, Config_PGC 24 instead of 26, and ConfigPossControl
        ' 29 instead of 32.
        If _profileKind = 2 Or _profileKind = 8 Then
            ' Conexiones_OffLine is forced True for kinds 2, 8, 5, 7 and 12 and takes no column,
            ' so Configuracion_Basica still reads 0. Kinds 1, 3, 9, 19 and 6 never assign it, so
            ' for those kinds it keeps its previous value.
            AccessRights.CurrentUser.Utilidades_Conexiones_OffLine = True
            ' Kinds 2 and 8 run every line from here to Config_Jalterix together. A change to any
            ' column from 0 to 42 therefore affects both kinds at once, and a right that only one
            ' of them has can live only in the inner If or Else further down.
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 24)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 25)
            ' Config_PDA and ConfigLabware are not assigned in this block. For kinds 2 and 8 they
            ' keep their previous values instead of being forced False as in kinds 1, 3, 5, 19 and
            ' 9. FusionCortesRed at 26 is followed directly by ConectarBdpClassic at 27.
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 28)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 29)
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 32)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 41)
            ' Config_Jalterix at 42 is the last column the two kinds share. ConfigAndroid,
            ' ConfigCartaElectronica and Config_SegurWifi, which surround Jalterix in kinds 1 and
            ' 3, have no slot for kinds 2 and 8 and keep their previous values.
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 42)
            ' Kind 2 has two scale options at 43 and 44 that kind 8 lacks. Its later columns
            ' therefore run two higher than kind 8's: ConfigMensajeria is 45 here and 43 in the
            ' other branch. From ConfigSuTurno on the gap is three, because only kind 2 has
            ' Config_Vending at 48. Kind 2 ends at 67 and needs 68 entries; kind 8 ends at 64 and
            ' needs 65.
            If _profileKind = 2 Then
                ' ConfigBalEmpaquetado and Config_BalAutoventa are assigned only for kinds 2, 12,
                ' 19 and 9. In each of those blocks they take two adjacent columns right after
                ' Config_Jalterix: 43 and 44 here, 44 and 45 in kind 12, 48 and 49 in kind 19, 47
                ' and 48 in kind 9.
                AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado = _checkStates2(x, 43)
                AccessRights.CurrentUser.Utilidades_Config_BalAutoventa = _checkStates2(x, 44)
                AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 45)
                ' Column 46 is never read for kind 2.
                AccessRights.CurrentUser.Utilidades_LineReport = False
                AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 47)
                ' Config_Vending follows ResolucionPantalla directly, as it does at 49 in kind 12.
                ' Est_castaElectronica, which sits between them in the longer layouts, has no slot
                ' for kind 2.
                AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 48)
                AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 49)
                AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 50)
                ' The ConfigJalsavelnda pair and Config_WinHandy of the longer layouts are absent
                ' for kind 2. ConfigNoMasTickets therefore follows ConfigContadorInformes at 51,
                ' and WebLink comes right after it at 52.
                AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 51)
                AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 52)
                ' Here DatosEmpresa_CP follows WebLink directly. Kinds 1, 3, 5, 19 and 9 put
                ' ConfigLapsopay between them; in kinds 1 and 3, for example, WebLink is 60,
                ' ConfigLapsopay 61 and DatosEmpresa_CP 62.
                AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 53)
                AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 54)
                AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 55)
                AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 56)
                AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 57)
                AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 58)
                AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 59)
                ' VisorBorradosBD follows VisorTicketBAI directly. Kinds 1, 3 and 5 put
                ' ConfigSyleNex between them, and kinds 1, 3, 5, 19 and 9 put Gstock and
                ' CoverManager after VisorBorradosBD. Kind 2 assigns none of those three rights.
                AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 60)
                AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 61)
                AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 62)
                AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 63)
                AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 64)
                AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 65)
                AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 66)
                ' As a worked case, in a kind 2 row column 67 sets ConfigAdhoc and column 64 sets
                ' PublicarAutoFactura. In a kind 8 row, column 64 sets ConfigAdhoc, and columns 65
                ' to 67 are not read at all.
                AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 67)
            Else
                ' Kind 8 has no BalEmpaquetado, BalAutoventa or Config_Vending, so those rights
                ' keep their previous values for it. LineReport leaves column 44 unread.
                ' ConfigSuTurno follows ResolucionPantalla directly, at 46.
                AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 43)
                AccessRights.CurrentUser.Utilidades_LineReport = False
                AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 45)
                AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 46)
                AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 47)
                AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 48)
                ' Kind 8 reads WebLink at 49 and DatosEmpresa_CP at 50 back to back, with no
                ' ConfigLapsopay between them, as in kinds 2, 7 and 12.
                AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 49)
                AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 50)
                AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 51)
                AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 52)
                AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 53)
                AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 54)
                AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 55)
                AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 56)
                AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 57)
                AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 58)
                AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 59)
                ' The four AutoFactura rights, ConfigAutoFactura through VisorErroresAutoFactura,
                ' are adjacent in every block except kind 6, which assigns none of them and none
                ' of FacturasSustitutivas, ConfigWebHooks or ConfigAdhoc. Here they are 60 to 63.
                AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 60)
                AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 61)
                AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 62)
                AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 63)
                AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 64)
            End If

        End If


        ' Kind 5 matches the kind 1 and 3 layout through CopiasProgramadas at 39, including unread
        ' columns 25 and 29. It then inserts ConfigPuestaACero at 40, which moves every later
        ' column up by one. For example, ConfigLectorTarjetas is 41 here but 40 for kinds 1 and 3,
        ' and ConfigAdhoc ends at 80, so the row needs 81 entries.
        If _profileKind = 5 Then
            AccessRights.CurrentUser.Utilidades_Conexiones_OffLine = True
            ' Compared line by line with the kind 1 and 3 block, this one adds only
            ' Conexiones_OffLine, forced True, and ConfigPuestaACero. Every other right appears in
            ' the same order, including the forced ReabrirTurnos, Config_PDA, ConfigLabware and
            ' LineReport.
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            AccessRights.CurrentUser.Utilidades_Config_Galvonia = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 24)
            ' As in kinds 1 and 3, column 25 stays in the row for kind 5 but is not read.
            ' Config_PDA is set False whatever that cell holds.
            AccessRights.CurrentUser.Utilidades_Config_PDA = False
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 28)
            ' Column 29 is skipped the same way. ConectarBdpClassic reads 30, as in kinds 1, 3, 19
            ' and 9.
            AccessRights.CurrentUser.Utilidades_ConfigLabware = False
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 32)
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 39)
            ' This slot exists only for kind 5. Removing it means lowering every index after it in
            ' this block by one.
            AccessRights.CurrentUser.Utilidades_ConfigPuestaACero = _checkStates2(x, 40)
            ' For example, a kind 5 row with column 40 ticked grants ConfigPuestaACero, while the
            ' same tick in a kind 1 or 3 row would grant ConfigLectorTarjetas. The kind 5
            ' ConfigLectorTarjetas tick has to sit at 41.
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 42)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 43)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 44)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 45)
            AccessRights.CurrentUser.Utilidades_ConfigAndroid = _checkStates2(x, 46)
            AccessRights.CurrentUser.Utilidades_ConfigCartaElectronica = _checkStates2(x, 47)
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_Config_SegurWifi = _checkStates2(x, 49)
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 50)
            ' Column 51 is never read for kind 5.
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 52)
            AccessRights.CurrentUser.Utilidades_Est_castaElectronica = _checkStates2(x, 53)
            AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 55)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 56)
            ' Kind 5 is one of only three kinds, with 1 and 3, that read the two Jalsavelnda
            ' rights. Here they are at 57 and 58, against 56 and 57 in those blocks.
            AccessRights.CurrentUser.Utilidades_ConfigJalsavelnda = _checkStates2(x, 57)
            AccessRights.CurrentUser.Utilidades_ArrancarPararJalsavelnda = _checkStates2(x, 58)
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_Config_WinHandy = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 61)
            ' ConfigLapsopay at 62 sits between WebLink at 61 and DatosEmpresa_CP at 63, each one
            ' above its kind 1 and 3 index.
            AccessRights.CurrentUser.Utilidades_ConfigLapsopay = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 65)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 66)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 67)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 68)
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 69)
            ' ConfigSyleNex at 70 sits between VisorTicketBAI and VisorBorradosBD, just as it does
            ' at 69 in kinds 1 and 3.
            AccessRights.CurrentUser.Utilidades_ConfigSyleNex = _checkStates2(x, 70)
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 71)
            AccessRights.CurrentUser.Utilidades_Gstock = _checkStates2(x, 72)
            AccessRights.CurrentUser.Utilidades_CoverManager = _checkStates2(x, 73)
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 74)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 75)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 76)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 77)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 78)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 79)
            ' No other block reads an index above 79, so column 80 exists only in kind 5 rows.
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 80)

        End If


        ' Kind 7 has no ConfBalanzas slot, so up to CopiasProgramadas at 35 its columns are one
        ' lower than kind 8's. Acceso_Clientes at 36 restores the count, so columns 36 to 47 line
        ' up with kind 8. EnvioSMSAniversarios at 48 then puts every later column one above kind
        ' 8's. The last column is 65, so the row needs 66 entries.
        If _profileKind = 7 Then
            AccessRights.CurrentUser.Utilidades_Conexiones_OffLine = True
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            ' ConfBalanzas is not assigned for kind 7 and keeps its previous value. Column 14 here
            ' is ConfGrabadoras, not ConfBalanzas as in most other kinds.
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 14)
            ' Every right from ConfGrabadoras to CopiasProgramadas reads one column below kind 8.
            ' For example, ConfPulseras is 15 against 16, ImporExpor_Datos 22 against 23, and
            ' ConfigPossControl 28 against 29.
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 21)
            ' Kind 7 has no Galvonia slot either, so ImporExpor_Datos follows CP_Listados
            ' directly. Config_PDA and ConfigLabware are neither read nor forced, so they keep
            ' their previous values for kind 7.
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 22)
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 24)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 25)
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 28)
            ' Multiempresa at 29 is the lowest Multiempresa index of any block. Kind 7 lacks
            ' ConfBalanzas as well as the Galvonia, PDA and Labware slots.
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 29)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 32)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 35)
            ' Only kind 7 assigns Acceso_Clientes. For every other kind it keeps its previous
            ' value.
            AccessRights.CurrentUser.Utilidades_Acceso_Clientes = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 42)
            ' Like kind 8, kind 7 has no ConfigBalEmpaquetado, Config_BalAutoventa or
            ' Config_Vending slots, so those rights keep their previous values. ConfigMensajeria
            ' follows Config_Jalterix directly at 43.
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 43)
            ' Column 44 is never read for kind 7.
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 45)
            ' ConfigSuTurno follows ResolucionPantalla directly because kind 7 has neither
            ' Est_castaElectronica nor Config_Vending between them.
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 46)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 47)
            ' Only kind 7 assigns EnvioSMSAniversarios. Inserting it here is why
            ' ConfigNoMasTickets reads 49 instead of 48.
            AccessRights.CurrentUser.Utilidades_EnvioSMSAniversarios = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 49)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 50)
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 51)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 52)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 53)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 55)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 56)
            ' For example, a tick in column 57 grants VisorTicketBAI in a kind 7 row, while in a
            ' kind 8 row the same column grants VisorBorradosBD.
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 57)
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 58)
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 61)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 65)
        End If


        ' Kind 12 is the kind 2 layout with NumeracionClientes inserted at 30. From Multiempresa
        ' on, each column is one higher than in kind 2: Multiempresa 31 against 30, ConfigAdhoc 68
        ' against 67. The row needs 69 entries.
        If _profileKind = 12 Then
            AccessRights.CurrentUser.Utilidades_Conexiones_OffLine = True
            ' Every line from here to ConfigPossControl at 29 matches the shared part of the kind
            ' 2 and 8 block, including the forced Conexiones_OffLine and ReabrirTurnos.
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            ' Like kinds 2 and 8, kind 12 has no Galvonia slot and neither reads nor forces
            ' Config_PDA or ConfigLabware. Those three rights keep their previous values.
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 24)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 25)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 28)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 29)
            ' NumeracionClientes is assigned only for kinds 12 and 19. Here it takes the column
            ' that Multiempresa uses in kind 2.
            AccessRights.CurrentUser.Utilidades_NumeracionClientes = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 32)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 42)
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 43)
            AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado = _checkStates2(x, 44)
            AccessRights.CurrentUser.Utilidades_Config_BalAutoventa = _checkStates2(x, 45)
            ' ConfigMensajeria follows the two scale options directly. The ConfigAndroid,
            ' ConfigCartaElectronica and Config_SegurWifi slots of the longer layouts are absent,
            ' so those rights keep their previous values for kind 12.
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 46)
            ' Column 47 is never read for kind 12.
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 49)
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 50)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 51)
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 52)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 53)
            ' DatosEmpresa_CP follows WebLink directly at 54. Kind 12 has no ConfigLapsopay,
            ' Config_WinHandy, Jalsavelnda, Est_castaElectronica, ConfigSyleNex, Gstock or
            ' CoverManager slots.
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 55)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 56)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 57)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 58)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 61)
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 65)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 66)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 67)
            ' ConfigAdhoc ends the kind 12 row. Every column from 0 to 68 is read except 47.
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 68)

        End If


        ' Kind 19 follows kinds 1 and 3 through ConfigPossControl at 32, keeping the unread PDA
        ' and Labware columns 25 and 29. It then adds NumeracionClientes at 33. It adds
        ' BalEmpaquetado and BalAutoventa at 48 and 49, and has no ConfigCartaElectronica,
        ' ConfigJalsavelnda, ArrancarPararJalsavelnda or ConfigSyleNex slots; those rights
        ' keep their previous values. LineReport leaves column 52 unread. ConfigAdhoc ends at 78,
        ' so the row needs 79 entries. Conexiones_OffLine is not assigned.
        If _profileKind = 19 Then
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            AccessRights.CurrentUser.Utilidades_Config_Galvonia = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 24)
            AccessRights.CurrentUser.Utilidades_Config_PDA = False
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 28)
            AccessRights.CurrentUser.Utilidades_ConfigLabware = False
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 32)
            ' Adding this slot moves every later column one above the kind 9 layout.
            AccessRights.CurrentUser.Utilidades_NumeracionClientes = _checkStates2(x, 33)
            ' For example, column 33 grants NumeracionClientes in a kind 19 row but Multiempresa
            ' in a kind 1, 3, 5 or 9 row.
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 42)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 43)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 44)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 45)
            ' Config_Jalterix follows ConfigAndroid directly because kind 19 has no
            ' ConfigCartaElectronica slot. The added NumeracionClientes and the missing
            ' CartaElectronica cancel out, so Jalterix is 47 here, as in kinds 1 and 3.
            AccessRights.CurrentUser.Utilidades_ConfigAndroid = _checkStates2(x, 46)
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 47)
            ' The two scale options here sit between Config_Jalterix and Config_SegurWifi. That
            ' pushes ConfigMensajeria to 51, against 49 for kinds 1 and 3.
            AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_Config_BalAutoventa = _checkStates2(x, 49)
            AccessRights.CurrentUser.Utilidades_Config_SegurWifi = _checkStates2(x, 50)
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 51)
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 53)
            AccessRights.CurrentUser.Utilidades_Est_castaElectronica = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 55)
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 56)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 57)
            ' ConfigNoMasTickets follows ConfigContadorInformes directly because the Jalsavelnda
            ' pair is absent. That brings the indices back in line with kinds 1 and 3: from
            ' ConfigNoMasTickets at 58 through VisorTicketBAI at 68, each right has the same
            ' column in both layouts, for example WebLink 60.
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 58)
            AccessRights.CurrentUser.Utilidades_Config_WinHandy = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_ConfigLapsopay = _checkStates2(x, 61)
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 65)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 66)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 67)
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 68)
            ' With no ConfigSyleNex slot, VisorBorradosBD and every later right read one column
            ' below kinds 1 and 3. The last is ConfigAdhoc, at 78 against 79.
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 69)
            AccessRights.CurrentUser.Utilidades_Gstock = _checkStates2(x, 70)
            AccessRights.CurrentUser.Utilidades_CoverManager = _checkStates2(x, 71)
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 72)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 73)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 74)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 75)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 76)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 77)
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 78)
        End If

        ' Kind 9 is kind 19 without NumeracionClientes. From Multiempresa on, every column is one
        ' lower than in kind 19: Multiempresa 33 against 34, ConfigAdhoc 77 against 78. The row
        ' needs 78 entries, with columns 25, 29 and 51 never read. Conexiones_OffLine is not
        ' assigned.
        If _profileKind = 9 Then
            AccessRights.CurrentUser.Utilidades_Configuracion_Basica = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_Conectar_a = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 4)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_ReabrirTurnos = True
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 7)
            AccessRights.CurrentUser.Utilidades_ParamCC = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 9)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_EnvLocalTaC = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_EnvLocalCaT = _checkStates2(x, 13)
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 14)
            AccessRights.CurrentUser.Utilidades_ConfGrabadoras = _checkStates2(x, 15)
            AccessRights.CurrentUser.Utilidades_ConfPulseras = _checkStates2(x, 16)
            AccessRights.CurrentUser.Utilidades_ConfHuella = _checkStates2(x, 17)
            AccessRights.CurrentUser.Utilidades_GrabacionTarjetas = _checkStates2(x, 18)
            AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos = _checkStates2(x, 19)
            AccessRights.CurrentUser.Utilidades_Config_Importacion = _checkStates2(x, 20)
            AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida = _checkStates2(x, 21)
            AccessRights.CurrentUser.Utilidades_CP_Listados = _checkStates2(x, 22)
            AccessRights.CurrentUser.Utilidades_Config_Galvonia = _checkStates2(x, 23)
            AccessRights.CurrentUser.Utilidades_ImporExpor_Datos = _checkStates2(x, 24)
            AccessRights.CurrentUser.Utilidades_Config_PDA = False
            AccessRights.CurrentUser.Utilidades_Config_PGC = _checkStates2(x, 26)
            AccessRights.CurrentUser.Utilidades_Traspaso_PGC = _checkStates2(x, 27)
            AccessRights.CurrentUser.Utilidades_FusionCortesRed = _checkStates2(x, 28)
            AccessRights.CurrentUser.Utilidades_ConfigLabware = False
            AccessRights.CurrentUser.Utilidades_ConectarBdpClassic = _checkStates2(x, 30)
            AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT = _checkStates2(x, 31)
            AccessRights.CurrentUser.Utilidades_ConfigPossControl = _checkStates2(x, 32)
            ' Through ConfigPossControl at 32 this block matches the kind 19 block line for line.
            ' NumeracionClientes is never assigned for kind 9 and keeps its previous value.
            AccessRights.CurrentUser.Utilidades_Multiempresa = _checkStates2(x, 33)
            AccessRights.CurrentUser.Utilidades_PasarelaPago = _checkStates2(x, 34)
            AccessRights.CurrentUser.Utilidades_ConfigSMS = _checkStates2(x, 35)
            AccessRights.CurrentUser.Utilidades_Segunda_Pantalla = _checkStates2(x, 36)
            AccessRights.CurrentUser.Utilidades_ListadosEspeciales = _checkStates2(x, 37)
            AccessRights.CurrentUser.Utilidades_ListadosExternos = _checkStates2(x, 38)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 39)
            AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas = _checkStates2(x, 40)
            AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil = _checkStates2(x, 41)
            AccessRights.CurrentUser.Utilidades_ConfigCajonAut = _checkStates2(x, 42)
            AccessRights.CurrentUser.Utilidades_DevuloIVA = _checkStates2(x, 43)
            AccessRights.CurrentUser.Utilidades_PerfilListados = _checkStates2(x, 44)
            AccessRights.CurrentUser.Utilidades_ConfigAndroid = _checkStates2(x, 45)
            ' Config_Jalterix at 46 is one below the 47 of kinds 1 and 3. Kind 9 has no
            ' ConfigCartaElectronica slot and, unlike kind 19, no NumeracionClientes to make up
            ' for it.
            AccessRights.CurrentUser.Utilidades_Config_Jalterix = _checkStates2(x, 46)
            AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado = _checkStates2(x, 47)
            AccessRights.CurrentUser.Utilidades_Config_BalAutoventa = _checkStates2(x, 48)
            AccessRights.CurrentUser.Utilidades_Config_SegurWifi = _checkStates2(x, 49)
            ' The two scale options at 47 and 48 put Config_SegurWifi at 49 and ConfigMensajeria
            ' at 50, one above kinds 1 and 3. The same holds for ResolucionPantalla at 52 and
            ' ConfigContadorInformes at 56.
            AccessRights.CurrentUser.Utilidades_ConfigMensajeria = _checkStates2(x, 50)
            ' Column 51 is never read for kind 9.
            AccessRights.CurrentUser.Utilidades_LineReport = False
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 52)
            AccessRights.CurrentUser.Utilidades_Est_castaElectronica = _checkStates2(x, 53)
            AccessRights.CurrentUser.Utilidades_Config_Vending = _checkStates2(x, 54)
            AccessRights.CurrentUser.Utilidades_ConfigSuTurno = _checkStates2(x, 55)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 56)
            ' Without the Jalsavelnda pair, ConfigNoMasTickets reads 57, one below the 58 of kinds
            ' 1 and 3, whereas ConfigContadorInformes just above was one higher.
            AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets = _checkStates2(x, 57)
            AccessRights.CurrentUser.Utilidades_Config_WinHandy = _checkStates2(x, 58)
            AccessRights.CurrentUser.Utilidades_WebLink = _checkStates2(x, 59)
            AccessRights.CurrentUser.Utilidades_ConfigLapsopay = _checkStates2(x, 60)
            AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP = _checkStates2(x, 61)
            AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP = _checkStates2(x, 62)
            AccessRights.CurrentUser.Utilidades_ConfigRecever = _checkStates2(x, 63)
            AccessRights.CurrentUser.Utilidades_ConfigSubscripcion = _checkStates2(x, 64)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 65)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 66)
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 67)
            ' The missing ConfigSyleNex widens the gap to two. VisorBorradosBD is 68 here against
            ' 70 in kinds 1 and 3, and ConfigAdhoc is 77 against 79.
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 68)
            AccessRights.CurrentUser.Utilidades_Gstock = _checkStates2(x, 69)
            AccessRights.CurrentUser.Utilidades_CoverManager = _checkStates2(x, 70)
            AccessRights.CurrentUser.Utilidades_FacturasSustitutivas = _checkStates2(x, 71)
            AccessRights.CurrentUser.Utilidades_ConfigWebHooks = _checkStates2(x, 72)
            AccessRights.CurrentUser.Utilidades_ConfigAutoFactura = _checkStates2(x, 73)
            AccessRights.CurrentUser.Utilidades_PublicarAutoFactura = _checkStates2(x, 74)
            AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura = _checkStates2(x, 75)
            AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura = _checkStates2(x, 76)
            AccessRights.CurrentUser.Utilidades_ConfigAdhoc = _checkStates2(x, 77)
        End If

        ' Kind 6 uses a short list of 16 columns, 0 to 15, with its own numbering. TermDefecto is
        ' 0 here but 3 in every other block, so indices cannot be copied from the longer layouts.
        ' This block forces nothing and leaves no unread columns. ReabrirTurnos, LineReport,
        ' Conexiones_OffLine and every right not listed keep their previous values.
        If _profileKind = 6 Then
            ' For example, a tick in column 3 grants Passwords for kind 6 but TermDefecto for
            ' every other kind. Configuracion_Basica, Configuracion_Avanzada and Conectar_a are
            ' not assigned here.
            AccessRights.CurrentUser.Utilidades_TermDefecto = _checkStates2(x, 0)
            AccessRights.CurrentUser.Utilidades_DisImpDriver = _checkStates2(x, 1)
            AccessRights.CurrentUser.Utilidades_DisImpMatricial = _checkStates2(x, 2)
            AccessRights.CurrentUser.Utilidades_Passwords = _checkStates2(x, 3)
            AccessRights.CurrentUser.Utilidades_Borradores = _checkStates2(x, 4)
            ' ParamCC, which sits between Borradores and CintaControl in the longer layouts, has
            ' no kind 6 slot, so CintaControl follows Borradores directly at 5.
            AccessRights.CurrentUser.Utilidades_CintaControl = _checkStates2(x, 5)
            AccessRights.CurrentUser.Utilidades_CopiasSeguridad = _checkStates2(x, 6)
            AccessRights.CurrentUser.Utilidades_ActivarLicencia = _checkStates2(x, 7)
            ' After ActivarLicencia at 7, the kind 6 list skips EnvLocalTaC, EnvLocalCaT and
            ' everything from ConfGrabadoras to ListadosExternos. It reads ConfBalanzas at 8 and
            ' CopiasProgramadas at 9.
            AccessRights.CurrentUser.Utilidades_ConfBalanzas = _checkStates2(x, 8)
            AccessRights.CurrentUser.Utilidades_CopiasProgramadas = _checkStates2(x, 9)
            ' ResolucionPantalla and ConfigContadorInformes, at 10 and 11, are the only rights
            ' kind 6 takes from the middle of the longer layouts. In kinds 1 and 3 they sit at 51
            ' and 55.
            AccessRights.CurrentUser.Utilidades_ResolucionPantalla = _checkStates2(x, 10)
            AccessRights.CurrentUser.Utilidades_ConfigContadorInformes = _checkStates2(x, 11)
            AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI = _checkStates2(x, 12)
            AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI = _checkStates2(x, 13)
            ' VisorTicketBAI at 14 is followed directly by VisorBorradosBD, with no ConfigSyleNex
            ' between them as in kinds 1, 3 and 5.
            AccessRights.CurrentUser.Utilidades_VisorTicketBAI = _checkStates2(x, 14)
            ' VisorBorradosBD is the last column for kind 6. An option appended to its list would
            ' be column 16.
            AccessRights.CurrentUser.Utilidades_VisorBorradosBD = _checkStates2(x, 15)
        End If

    End Sub

End Class
