Imports CapaUtil.Utilidades
Imports CapaUtil.Utilidades.Terminales
Imports CapaRecursos.Recursos
Imports CapaDatos.AccesoDatos
Imports CapaDatos_Comunicaciones.Utilidades
Imports AEAT
Imports FormsUtilidades.Utilidades_Form_Varios
Imports FormsBasicos
Imports CapaDatos_Stocks.Utilidades
Imports CapaDatos_Gestion
Imports FormsBasicos.FormGeneric_Picking

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies row x of _configAccess into AccessRights.CurrentUser. x must be a valid row and
    ''' _configAccess must be filled, or an exception is raised. Rights are written one at a time,
    ''' so if a read fails partway, the earlier rights have already been overwritten.
    ''' </summary>
    Private Sub ApplyTerminalConfig(ByVal x As Integer)
        ' Twelve-column layout, also used by kinds 3, 9, 19 and 5: HoraFeliz and ImpAuxiliares sit
        ' at 2 and 3, and FacturacionPorDepar is not set.
        If _profileKind = 1 Then
            ' Columns 0 and 1 hold ParamTerminal and EmpleadoTerm under every kind except 6, where
            ' column 1 holds ImpAuxiliares instead.
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_HoraFeliz = _configAccess(x, 2)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 4)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 5)
            ' GruposTerminales is column 6 here and column 4 in the eleven- and ten-column
            ' layouts. Kind 6 never writes it.
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 8)
            ' Worked shift: EnvioInformesPorEmail is at 9 here, at 8 in the eleven-column layout
            ' and at 7 under kind 8, and kind 6 does not write it.
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 10)
            ' BloqueoAperturaCaja is the last column read, so _configAccess needs 12 columns for
            ' this kind. A narrower row raises here only after the other eleven rights have been
            ' written.
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 11)
        End If
        ' Kinds 3, 9, 19 and 5 repeat the kind 1 block line for line, so a change to the
        ' twelve-column layout has to be made in all five blocks.
        If _profileKind = 3 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_HoraFeliz = _configAccess(x, 2)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 4)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 7)
            ' HoraFeliz is written only by the twelve-column kinds, and ImpAuxiliares only by
            ' those and kind 6. Having both at 2 and 3 is what shifts every later index here two
            ' places right of kinds 2, 12 and 7.
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 10)
            ' ApplyRowPermissions reads up to 25 columns of _checkedItems for kind 3, yet here
            ' kind 3 reads the same twelve columns as kind 1. The width each kind needs is set
            ' separately for each array.
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 11)
        End If
        ' Eleven-column layout, also used by kinds 12 and 7. There is no HoraFeliz or
        ' ImpAuxiliares, so every later setting moves two positions left, and FacturacionPorDepar
        ' takes position 5. For example, column 2 is Botonera here but HoraFeliz under kind 1, so
        ' the same stored row gives different rights depending on the kind.
        If _profileKind = 2 Then
            ' This kind does not write HoraFeliz or ImpAuxiliares, so they keep the values they
            ' had before the call.
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 2)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 4)
            ' FacturacionPorDepar is written only by kinds 2, 12 and 7, and always from column 5.
            AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 9)
            ' Ending at column 10 means this kind needs an 11-column row. In a wider row, column
            ' 11 is not read.
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 10)
        End If
        ' This block is identical to the kind 2 block, so kinds 2, 12 and 7 must be kept in step
        ' with one another.
        If _profileKind = 12 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 2)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 4)
            AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 10)
        End If
        ' The assignments are the same twelve-column ones as kind 1.
        If _profileKind = 9 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_HoraFeliz = _configAccess(x, 2)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 4)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 10)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 11)
        End If
        ' Kind 19 uses the twelve-column layout here, although ApplyRowPermissions reads only 13
        ' columns of _checkedItems for it.
        If _profileKind = 19 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_HoraFeliz = _configAccess(x, 2)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 4)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 10)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 11)
        End If
        ' Kind 5 also shares the twelve-column layout here, while ApplyRowPermissions reads 22
        ' columns of _checkedItems for it.
        If _profileKind = 5 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_HoraFeliz = _configAccess(x, 2)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 4)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 10)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 11)
        End If
        ' This is identical to kinds 2 and 12, so FacturacionPorDepar is at 5 and
        ' BloqueoAperturaCaja at 10.
        If _profileKind = 7 Then
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 2)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 4)
            AccessRights.CurrentUser.ConfigTPV_FacturacionPorDepar = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 9)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 10)
        End If
        ' Ten columns: like kind 2 but without FacturacionPorDepar, so TeclasMacro moves from 6 to
        ' 5 and BloqueoAperturaCaja ends at 9.
        If _profileKind = 8 Then
            ' This kind does not write HoraFeliz, ImpAuxiliares or FacturacionPorDepar, so they
            ' keep their earlier values.
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_EmpleadoTerm = _configAccess(x, 1)
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 2)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 3)
            AccessRights.CurrentUser.ConfigTPV_GruposTerminales = _configAccess(x, 4)
            ' Dropping FacturacionPorDepar moves every later column one place left compared with
            ' kind 2. For example, ColoresTPV goes from 7 to 6, EnvioInformesPorEmail from 8 to 7
            ' and SeriesTpv from 9 to 8.
            AccessRights.CurrentUser.ConfigTPV_TeclasMacro = _configAccess(x, 5)
            AccessRights.CurrentUser.ConfigTPV_ColoresTPV = _configAccess(x, 6)
            AccessRights.CurrentUser.ConfigTPV_EnvioInformesPorEmail = _configAccess(x, 7)
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 8)
            AccessRights.CurrentUser.ConfigTpv_BloqueoAperturaCaja = _configAccess(x, 9)
        End If
        ' Only five rights are set for this kind; EmpleadoTerm, HoraFeliz, GruposTerminales,
        ' TeclasMacro, ColoresTPV, EnvioInformesPorEmail, FacturacionPorDepar and
        ' BloqueoAperturaCaja keep whatever values they already had. ImpAuxiliares is read from
        ' column 1 here, not column 3 as in the twelve-column layout.
        If _profileKind = 6 Then
            ' SeriesTpv sits at 4 here, against 10 in the twelve-column layout, 9 in the
            ' eleven-column layout and 8 under kind 8, so this kind needs only five columns.
            AccessRights.CurrentUser.ConfigTPV_ParamTerminal = _configAccess(x, 0)
            AccessRights.CurrentUser.ConfigTPV_ImpAuxiliares = _configAccess(x, 1)
            ' Botonera and TeclasTPV at 2 and 3 match their positions in kinds 2, 12, 7 and 8.
            ' Apart from column 0, these are the only positions kind 6 shares with any other kind.
            AccessRights.CurrentUser.ConfigTPV_Botonera = _configAccess(x, 2)
            AccessRights.CurrentUser.Utilidades_TeclasTPV = _configAccess(x, 3)
            ' A kind outside the ten handled here reads nothing from _configAccess and changes no
            ' right, so in that case neither an unfilled array nor an invalid x raises.
            AccessRights.CurrentUser.ConfigTPV_SeriesTpv = _configAccess(x, 4)
        End If
    End Sub
End Class
