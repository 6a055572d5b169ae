' Copies the current user's utility permissions from AccessRights.CurrentUser into one row of the
' two-dimensional _checkStates2 array. The column layout is chosen by _profileKind. The work is
' done by a single Sub that reads _profileKind and the user object, writes only row x and returns
' nothing. Every column index is a literal, so the meaning of a column depends on the profile. The
' same option sits at different indexes in different layouts, and some options exist in only one
' layout. _profileKind and _checkStates2 have to be set up before the call, and anything that
' reads the row has to use the same profile's layout to find an option.
Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Fills row x of _checkStates2 with one on/off value per option that the current profile may
    ''' use. The values are read from AccessRights.CurrentUser. Which option lands in which column
    ''' depends on _profileKind. x must be a valid row index of _checkStates2. The second dimension
    ''' must reach index 80, because profile 5 writes up to there. The blocks below are separate If
    ''' statements, not an ElseIf chain. They test distinct values of _profileKind, so at most one
    ''' of them runs. A profile not tested here, such as 4 or 10, writes nothing, and row x keeps
    ''' whatever it already held. Each layout also leaves alone any column past its own last index.
    ''' </summary>
    Private Sub LoadUtilityRow(ByVal x As Integer)
        ' Or evaluates both comparisons, unlike OrElse, but with two plain equality tests the
        ' result is the same. Profiles 1 and 3 get 80 columns, 0 to 79. This list is the easiest
        ' base for comparing the other blocks. Profile 5 is this list with one option inserted at
        ' 40. Profile 9 copies it column for column up to 45, and profile 19 up to 32.
        If _profileKind = 1 Or _profileKind = 3 Then
            ' Columns 0 to 13, from Configuracion_Basica to EnvLocalCaT, hold the same options in
            ' the same order in every layout except profile 6, which starts at TermDefecto
            ' instead. Changing the option at one of these indexes here changes it for profiles 1
            ' and 3 only. The six other blocks that share this prefix each repeat it on their own
            ' lines.
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            ' ConfBalanzas is at 14 here and in profiles 2, 8, 5, 12, 19 and 9, and at 8 in
            ' profile 6. Profile 7 has no ConfBalanzas column, so its ConfGrabadoras lands on 14
            ' rather than 15.
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            ' Column 23 exists only in profiles 1, 3, 5, 9 and 19. In profiles 2, 8 and 12,
            ' ImporExpor_Datos takes its place at 23. Profile 7, already one column behind, puts
            ' ImporExpor_Datos at 22.
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_Config_Galvonia
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            ' Every index below is fixed by hand, not counted. Writing False here keeps column 25
            ' defined for this row. Deleting the line would not move Config_PGC down from 26; it
            ' would only leave column 25 holding whatever the row had before. The same holds for
            ' the False at 29 and 50. Profiles 5, 9 and 19 keep both slots at 25 and 29. Profiles
            ' 2, 8, 7 and 12 have neither.
            _checkStates2(x, 25) = False 'antes Utilidades_Config_CarDar que he eliminado
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 29) = False 'antes Utilidades_VisorFacturas que he eliminado
            ' From here to PerfilListados at 44, profiles 2 and 8 hold the same options three
            ' columns lower, at 27 to 41, because they lack columns 23, 25 and 29. For example,
            ' CopiasProgramadas is 39 here and 36 there, and Multiempresa is 33 here and 30 there.
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            ' ConfigLectorTarjetas sits at 40 here. Profile 5 puts ConfigPuestaACero at 40 and
            ' this option at 41. That is the only point where profile 5's list departs from this
            ' one.
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_PerfilListados
            ' ConfigAndroid is at 45 in profiles 1, 3 and 9, and at 46 in profiles 5 and 19. It is
            ' absent from profiles 2, 8, 7, 12 and 6.
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_ConfigAndroid
            ' ConfigCartaElectronica appears only in profiles 1, 3 and 5, at 46 here and at 47 in
            ' profile 5. Profiles 9 and 19 leave it out, so their later columns drift away from
            ' this list at this point.
            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigCartaElectronica
            _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_Config_SegurWifi
            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
            ' Every layout except profile 6 has one False right after ConfigMensajeria. It is at
            ' 50 here, 51 in profiles 5 and 9, 52 in 19, 46 in 2, 44 in 8 and 7, and 47 in 12.
            ' Only some of those lines carry a comment, but all of them fill the same position
            ' relative to ConfigMensajeria.
            _checkStates2(x, 50) = False 'ConfigInfoMovil   no lo uso pongo a false
            _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla

            ' Est_castaElectronica is at 52 here, 53 in profiles 5 and 9, and 54 in 19. Profiles
            ' 2, 8, 7, 12 and 6 have no column for it.
            _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_Est_castaElectronica
            ' Config_Vending is at 53 here, 54 in profiles 5 and 9, 55 in 19, 48 in 2 and 49 in
            ' 12. It is missing from profiles 8, 7 and 6. That absence is one reason profile 8's
            ' list ends three columns before profile 2's.
            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_Config_Vending
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            ' Columns 56 and 57 are filled only by profiles 1, 3 and 5, which puts these two
            ' options at 57 and 58 in profile 5. No other layout has them, so in profiles 9 and 19
            ' ConfigNoMasTickets follows ConfigContadorInformes directly.
            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigJalsavelnda
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ArrancarPararJalsavelnda
            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            ' The options at 59 and 61 also appear in profiles 5, 9 and 19, but not in profiles 2,
            ' 8, 7, 12 or 6. In those layouts WebLink and DatosEmpresa_CP sit next to each other.
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_Config_WinHandy
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_ConfigLapsopay
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP
            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion
            _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 68) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
            ' Column 69 holds an option found only here and in profile 5, where it is at 70. Every
            ' other layout goes straight from the option at 68 to VisorBorradosBD.
            _checkStates2(x, 69) = AccessRights.CurrentUser.Utilidades_ConfigSyleNex
            ' VisorBorradosBD appears in every layout, profile 6 included. It is at 70 here, 71 in
            ' profile 5, 60 in 2, 57 in 8, 58 in 7, 61 in 12, 69 in 19, 68 in 9 and 15 in 6.
            _checkStates2(x, 70) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            ' Columns 71 and 72 hold two options that only profiles 1, 3, 5, 9 and 19 have. In
            ' profiles 2, 8, 7 and 12, FacturasSustitutivas follows VisorBorradosBD directly.
            _checkStates2(x, 71) = AccessRights.CurrentUser.Utilidades_Gstock
            _checkStates2(x, 72) = AccessRights.CurrentUser.Utilidades_CoverManager
            _checkStates2(x, 73) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 74) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            ' ConfigAutoFactura, ProcesarAutoFactura, PublicarAutoFactura and
            ' VisorErroresAutoFactura form four consecutive columns just before ConfigAdhoc in
            ' every layout except profile 6. Their indexes are therefore ConfigAdhoc's index minus
            ' 4 down to minus 1, for example 75 to 78 here.
            _checkStates2(x, 75) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 76) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 77) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 78) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            ' ConfigAdhoc closes every layout except profile 6, so its index is one less than that
            ' profile's column count. It is 79 here (80 columns), 80 in profile 5, 67 in 2, 64 in
            ' 8, 65 in 7, 68 in 12, 78 in 19 and 77 in 9. Adding an option anywhere before it
            ' raises this index for that profile.
            _checkStates2(x, 79) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
        End If
        ' Profiles 2 and 8 share columns 0 to 42 and split after that. Compared with profiles 1
        ' and 3, this layout has no Config_Galvonia and no reserved False slots at 25 and 29. So
        ' ImporExpor_Datos moves from 24 to 23 and Config_PGC moves from 26 to 24. It also has no
        ' ConfigAndroid, ConfigCartaElectronica or Config_SegurWifi columns.
        If _profileKind = 2 Or _profileKind = 8 Then 'eliminada la restriccion de TC
            ' Columns 0 to 22 match profiles 1 and 3 exactly. The first difference is at 23.
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            ' The layout shifts down here because Config_Galvonia is absent: ImporExpor_Datos
            ' takes 23, which profiles 1 and 3 give to Config_Galvonia.
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 25) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 29) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            ' Profile 12 inserts NumeracionClientes at this index. From here on its columns are
            ' this block's plus one, for example Multiempresa at 31 and ConfigAdhoc at 68 against
            ' profile 2's 67.
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_PerfilListados
            ' Column 42 is the last one that profiles 2 and 8 share. Profiles 1 and 3 put this
            ' option at 47, after three options this layout leaves out. So past 41, the fixed
            ' offset of three between the two lists no longer applies.
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            ' The outer test admits only 2 and 8, so this inner If sends profile 2 to the first
            ' branch and profile 8 to Else. Profile 2 ends at 67 with 68 columns, and profile 8
            ' ends at 64 with 65 columns.
            If _profileKind = 2 Then
                ' The two balance options are shared with profiles 12, 19 and 9. They sit at 44-45
                ' in profile 12, 48-49 in 19 and 47-48 in 9. Profiles 1, 3, 5, 8 and 7 have
                ' neither of them.
                _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado
                _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_Config_BalAutoventa

                _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
                ' From here up to Config_Vending, each option is two columns above its place in
                ' profile 8's branch. For example, ConfigMensajeria is 45 against 43, and
                ' ResolucionPantalla is 47 against 45.
                _checkStates2(x, 46) = False 'ConfigInfoMovil   no lo uso pongo a false
                _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla

                ' Config_Vending has no counterpart in profile 8's branch, so from ConfigSuTurno
                ' on the gap becomes three. For example, ConfigSuTurno is 49 here against 46
                ' there, and VisorBorradosBD is 60 against 57.
                _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_Config_Vending
                _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
                _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
                _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
                _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_WebLink
                _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
                _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP
                _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_ConfigRecever
                _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion
                _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
                _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
                _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
                _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
                _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
                _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
                _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
                _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
                _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
                _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
                ' Take a row x that earlier held a profile 2 layout and is then filled again as
                ' profile 8. Columns 65 to 67 keep the profile 2 values, because the Else branch
                ' stops at 64.
                _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
            Else
                ' Profile 8 takes this branch. It has no balance options and no Config_Vending, so
                ' ConfigMensajeria moves up to 43, straight after the shared column 42.
                _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
                _checkStates2(x, 44) = False 'ConfigInfoMovil   no lo uso pongo a false
                _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla
                _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
                _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
                _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
                _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_WebLink
                _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
                _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP
                _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_ConfigRecever
                _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion
                _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
                _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
                _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
                _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
                _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
                _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
                _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
                _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
                _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
                _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
                _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
            End If
        End If
        ' Profile 5 gets 81 columns, 0 to 80, the most of any layout in the method. Columns 0 to
        ' 39 are exactly those of profiles 1 and 3.
        If _profileKind = 5 Then 'eliminada la restriccion de TC
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_Config_Galvonia
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            ' The False slots at 25 and 29 keep Config_PGC at 26 and ConectarBdpClassic at 30, the
            ' same as in profiles 1 and 3.
            _checkStates2(x, 25) = False 'Antes Utilidades_Config_CarDar que he eliminado
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 29) = False 'antes Utilidades_VisorFacturas que he eliminado
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            ' ConfigPuestaACero appears in no other block. Inserting it here pushes each later
            ' option one column higher than in profiles 1 and 3. For example, ConfigLectorTarjetas
            ' is 41 against 40, and VisorBorradosBD is 71 against 70.
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_ConfigPuestaACero
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_PerfilListados
            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigAndroid
            _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_ConfigCartaElectronica
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_Config_SegurWifi
            _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
            _checkStates2(x, 51) = False 'ConfigInfoMovil   no lo uso pongo a false
            _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla

            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_Est_castaElectronica
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_Config_Vending
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ConfigJalsavelnda
            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_ArrancarPararJalsavelnda
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_Config_WinHandy
            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_ConfigLapsopay
            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP
            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion
            _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 68) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 69) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
            _checkStates2(x, 70) = AccessRights.CurrentUser.Utilidades_ConfigSyleNex
            _checkStates2(x, 71) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            _checkStates2(x, 72) = AccessRights.CurrentUser.Utilidades_Gstock
            _checkStates2(x, 73) = AccessRights.CurrentUser.Utilidades_CoverManager
            _checkStates2(x, 74) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 75) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            _checkStates2(x, 76) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 77) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 78) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 79) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            ' Index 80 is the highest written anywhere in the method. If the second dimension's
            ' upper bound is below 80, IndexOutOfRangeException is raised at the first
            ' out-of-range line, and the columns written before it stay written.
            _checkStates2(x, 80) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
        End If
        ' Profile 7 gets 66 columns, 0 to 65. It follows profile 8's list with three changes:
        ' ConfBalanzas is left out, Acceso_Clientes is added at 36 and EnvioSMSAniversarios is
        ' added at 48. Like profile 8, it has no balance options and no Config_Vending.
        If _profileKind = 7 Then
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            ' With ConfBalanzas gone, columns 14 to 35 each hold the option that profile 8 has one
            ' column higher. For example, ConfGrabadoras is 14 against 15, and CopiasProgramadas
            ' is 35 against 36.
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Listados
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 25) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            _checkStates2(x, 29) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            ' Acceso_Clientes exists only in this block. It fills the column freed by the earlier
            ' shift. So from ConfigLectorTarjetas at 37 up to ConfigContadorInformes at 47, the
            ' columns match profile 8 exactly.
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_Acceso_Clientes
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_PerfilListados
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
            _checkStates2(x, 44) = False
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla
            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            ' EnvioSMSAniversarios is found only in this block. It pushes each later option one
            ' column above profile 8. For example, ConfigNoMasTickets is 49 against 48, and
            ' ConfigAdhoc is 65 against 64.
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_EnvioSMSAniversarios
            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP
            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
        End If
        ' Profile 12 gets 69 columns, 0 to 68. Its list is profile 2's with NumeracionClientes
        ' inserted at 30. Columns 0 to 29 match profile 2, and each later column is profile 2's
        ' plus one.
        If _profileKind = 12 Then
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 25) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 29) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            ' NumeracionClientes appears only here and in profile 19. In both cases it comes right
            ' after ConfigPossControl, which is at 29 here and 32 there.
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_NumeracionClientes
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas

            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_PerfilListados
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            ' The balance options are at 44 and 45, one above profile 2's 43 and 44. They sit
            ' between column 43's option and ConfigMensajeria, in the same order as profile 2.
            _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_Config_BalAutoventa

            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria

            _checkStates2(x, 47) = False
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla

            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_Config_Vending
            _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP

            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion

            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI

            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            _checkStates2(x, 68) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc


        End If
        ' Profile 19 keeps columns 0 to 32 of the profile 1 and 3 layout, including the False
        ' slots at 25 and 29. It then inserts NumeracionClientes at 33 and the two balance options
        ' at 48 and 49. It has no ConfigCartaElectronica, Jalsavelnda or ConfigSyleNex
        ' columns. Those differences leave it ending at 78, one column short of profiles 1 and 3.
        If _profileKind = 19 Then
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_Config_Galvonia
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            _checkStates2(x, 25) = False   'Utilidades_Config_CarDar que se ha eliminado
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 29) = False   'Utilidades_VisorFacturas que se ha eliminado
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            ' From here to the end, each column is profile 9's plus one, because
            ' NumeracionClientes is the only option profile 19 has that profile 9 lacks. For
            ' example, Multiempresa is 34 against 33, and ConfigAdhoc is 78 against 77.
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_NumeracionClientes
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_PerfilListados
            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_ConfigAndroid
            _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado
            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_Config_BalAutoventa
            _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_Config_SegurWifi
            _checkStates2(x, 51) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria
            _checkStates2(x, 52) = False
            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_Est_castaElectronica
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_Config_Vending
            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_Config_WinHandy
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_ConfigLapsopay
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP

            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion

            _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 68) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
            _checkStates2(x, 69) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            _checkStates2(x, 70) = AccessRights.CurrentUser.Utilidades_Gstock
            _checkStates2(x, 71) = AccessRights.CurrentUser.Utilidades_CoverManager

            _checkStates2(x, 72) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 73) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            _checkStates2(x, 74) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 75) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 76) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 77) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            _checkStates2(x, 78) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc


        End If
        ' Profile 9 gets 78 columns, 0 to 77. Its list is profile 19's without NumeracionClientes.
        ' It matches profiles 1 and 3 column for column from 0 to 45.
        If _profileKind = 9 Then 'eliminada la restriccion de TC
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_Configuracion_Basica
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_Configuracion_Avanzada
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_Conectar_a
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ParamCC
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_EnvLocalTaC
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_EnvLocalCaT
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_ConfGrabadoras
            _checkStates2(x, 16) = AccessRights.CurrentUser.Utilidades_ConfPulseras
            _checkStates2(x, 17) = AccessRights.CurrentUser.Utilidades_ConfHuella
            _checkStates2(x, 18) = AccessRights.CurrentUser.Utilidades_GrabacionTarjetas
            _checkStates2(x, 19) = AccessRights.CurrentUser.Utilidades_Fidelizacion_Puntos
            _checkStates2(x, 20) = AccessRights.CurrentUser.Utilidades_Config_Importacion
            _checkStates2(x, 21) = AccessRights.CurrentUser.Utilidades_CP_Entrada_Salida
            _checkStates2(x, 22) = AccessRights.CurrentUser.Utilidades_CP_Listados
            _checkStates2(x, 23) = AccessRights.CurrentUser.Utilidades_Config_Galvonia
            _checkStates2(x, 24) = AccessRights.CurrentUser.Utilidades_ImporExpor_Datos
            ' As in profiles 1, 3, 5 and 19, the False lines at 25 and 29 keep Config_PGC at 26
            ' and ConectarBdpClassic at 30.
            _checkStates2(x, 25) = False  'Utilidades_Config_CarDar   que se eliminó
            _checkStates2(x, 26) = AccessRights.CurrentUser.Utilidades_Config_PGC
            _checkStates2(x, 27) = AccessRights.CurrentUser.Utilidades_Traspaso_PGC
            _checkStates2(x, 28) = AccessRights.CurrentUser.Utilidades_FusionCortesRed
            _checkStates2(x, 29) = False  'Utilidades_VisorFacturas   que se eliminó
            _checkStates2(x, 30) = AccessRights.CurrentUser.Utilidades_ConectarBdpClassic
            _checkStates2(x, 31) = AccessRights.CurrentUser.Utilidades_ActualizarDatosDelCalT
            _checkStates2(x, 32) = AccessRights.CurrentUser.Utilidades_ConfigPossControl
            _checkStates2(x, 33) = AccessRights.CurrentUser.Utilidades_Multiempresa
            _checkStates2(x, 34) = AccessRights.CurrentUser.Utilidades_PasarelaPago
            _checkStates2(x, 35) = AccessRights.CurrentUser.Utilidades_ConfigSMS
            _checkStates2(x, 36) = AccessRights.CurrentUser.Utilidades_Segunda_Pantalla
            _checkStates2(x, 37) = AccessRights.CurrentUser.Utilidades_ListadosEspeciales
            _checkStates2(x, 38) = AccessRights.CurrentUser.Utilidades_ListadosExternos
            _checkStates2(x, 39) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            _checkStates2(x, 40) = AccessRights.CurrentUser.Utilidades_ConfigLectorTarjetas

            _checkStates2(x, 41) = AccessRights.CurrentUser.Utilidades_ConfigRecargaMovil
            _checkStates2(x, 42) = AccessRights.CurrentUser.Utilidades_ConfigCajonAut
            _checkStates2(x, 43) = AccessRights.CurrentUser.Utilidades_DevuloIVA
            _checkStates2(x, 44) = AccessRights.CurrentUser.Utilidades_PerfilListados
            _checkStates2(x, 45) = AccessRights.CurrentUser.Utilidades_ConfigAndroid
            ' This is the first column where profile 9 departs from profiles 1 and 3. They put
            ' ConfigCartaElectronica at 46, which this layout lacks, so their 47 moves down to 46
            ' here. The two balance options then take 47 and 48, and Config_SegurWifi lands on 49
            ' against 48 there.
            _checkStates2(x, 46) = AccessRights.CurrentUser.Utilidades_Config_Jalterix
            _checkStates2(x, 47) = AccessRights.CurrentUser.Utilidades_ConfigBalEmpaquetado
            _checkStates2(x, 48) = AccessRights.CurrentUser.Utilidades_Config_BalAutoventa
            _checkStates2(x, 49) = AccessRights.CurrentUser.Utilidades_Config_SegurWifi


            _checkStates2(x, 50) = AccessRights.CurrentUser.Utilidades_ConfigMensajeria

            _checkStates2(x, 51) = False
            _checkStates2(x, 52) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla
            _checkStates2(x, 53) = AccessRights.CurrentUser.Utilidades_Est_castaElectronica
            _checkStates2(x, 54) = AccessRights.CurrentUser.Utilidades_Config_Vending
            _checkStates2(x, 55) = AccessRights.CurrentUser.Utilidades_ConfigSuTurno
            _checkStates2(x, 56) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes
            ' After ConfigContadorInformes at 56, profiles 1, 3 and 5 have two more options that
            ' this layout leaves out. So ConfigNoMasTickets is 57 here, against 58 in profiles 1
            ' and 3.
            _checkStates2(x, 57) = AccessRights.CurrentUser.Utilidades_ConfigNoMasTickets
            _checkStates2(x, 58) = AccessRights.CurrentUser.Utilidades_Config_WinHandy
            _checkStates2(x, 59) = AccessRights.CurrentUser.Utilidades_WebLink
            _checkStates2(x, 60) = AccessRights.CurrentUser.Utilidades_ConfigLapsopay
            _checkStates2(x, 61) = AccessRights.CurrentUser.Utilidades_DatosEmpresa_CP
            _checkStates2(x, 62) = AccessRights.CurrentUser.Utilidades_MotivosModificacion_CP

            _checkStates2(x, 63) = AccessRights.CurrentUser.Utilidades_ConfigRecever
            _checkStates2(x, 64) = AccessRights.CurrentUser.Utilidades_ConfigSubscripcion

            _checkStates2(x, 65) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 66) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 67) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI

            _checkStates2(x, 68) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
            _checkStates2(x, 69) = AccessRights.CurrentUser.Utilidades_Gstock
            _checkStates2(x, 70) = AccessRights.CurrentUser.Utilidades_CoverManager
            _checkStates2(x, 71) = AccessRights.CurrentUser.Utilidades_FacturasSustitutivas
            _checkStates2(x, 72) = AccessRights.CurrentUser.Utilidades_ConfigWebHooks
            _checkStates2(x, 73) = AccessRights.CurrentUser.Utilidades_ConfigAutoFactura
            _checkStates2(x, 74) = AccessRights.CurrentUser.Utilidades_ProcesarAutoFactura
            _checkStates2(x, 75) = AccessRights.CurrentUser.Utilidades_PublicarAutoFactura
            _checkStates2(x, 76) = AccessRights.CurrentUser.Utilidades_VisorErroresAutoFactura
            _checkStates2(x, 77) = AccessRights.CurrentUser.Utilidades_ConfigAdhoc
        End If
        ' Profile 6 gets 16 columns, 0 to 15, a short list with none of the reserved False slots.
        ' Its indexes match no other layout. TermDefecto is 0 here and 3 elsewhere, and
        ' CintaControl follows Borradores directly because ParamCC is absent.
        If _profileKind = 6 Then
            _checkStates2(x, 0) = AccessRights.CurrentUser.Utilidades_TermDefecto
            _checkStates2(x, 1) = AccessRights.CurrentUser.Utilidades_DisImpDriver
            _checkStates2(x, 2) = AccessRights.CurrentUser.Utilidades_DisImpMatricial
            _checkStates2(x, 3) = AccessRights.CurrentUser.Utilidades_Passwords
            _checkStates2(x, 4) = AccessRights.CurrentUser.Utilidades_Borradores
            _checkStates2(x, 5) = AccessRights.CurrentUser.Utilidades_CintaControl
            _checkStates2(x, 6) = AccessRights.CurrentUser.Utilidades_CopiasSeguridad
            _checkStates2(x, 7) = AccessRights.CurrentUser.Utilidades_ActivarLicencia
            ' ConfBalanzas is at 8 here, between ActivarLicencia and CopiasProgramadas. None of
            ' the options that other layouts keep between those two are in this list.
            _checkStates2(x, 8) = AccessRights.CurrentUser.Utilidades_ConfBalanzas
            _checkStates2(x, 9) = AccessRights.CurrentUser.Utilidades_CopiasProgramadas
            ' ResolucionPantalla and ConfigContadorInformes are at 10 and 11. The other layouts
            ' keep ConfigMensajeria, the False slot and ConfigSuTurno next to these two, and this
            ' list has none of them.
            _checkStates2(x, 10) = AccessRights.CurrentUser.Utilidades_ResolucionPantalla
            _checkStates2(x, 11) = AccessRights.CurrentUser.Utilidades_ConfigContadorInformes

            _checkStates2(x, 12) = AccessRights.CurrentUser.Utilidades_ConfiguracionTicketBAI
            _checkStates2(x, 13) = AccessRights.CurrentUser.Utilidades_DocumnetosTicketBAI
            _checkStates2(x, 14) = AccessRights.CurrentUser.Utilidades_VisorTicketBAI
            ' VisorBorradosBD at 15 is the last column for profile 6. It writes none of the later
            ' options, such as ConfigAdhoc. So a row last filled for a wider profile keeps that
            ' profile's values from column 16 upward.
            _checkStates2(x, 15) = AccessRights.CurrentUser.Utilidades_VisorBorradosBD
        End If
    End Sub
End Class
