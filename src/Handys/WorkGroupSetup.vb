' Turns the group settings in ConfigGrupos into GruposTrabajo rows of DTParamHandy and pairs each
' row with the template lines it uses in DicPlantillasOmanPorGrupo. Groups 1, 2 and 3 are handled
' in that fixed order, each only when its Grupo_Activo flag is set, with the same field mapping.
' Groups 2 and 3 first scan the rows already in DTParamHandy. When one has the same Num_Plantilla,
' they reuse that row's loaded table instead of querying again, so groups sharing a template share
' one DataTable object. The dictionary is keyed by the row objects themselves.
Imports System.Windows.Forms

Imports System.Security.Cryptography
Imports Perifericos
Imports CapaDatos
Imports GALVONIA.WelraNor
Imports CapaUtil
Imports Traducs.Traducs


Partial Public Class WorkGroupSetup
    Inherits OmanAntenaBase

''' <summary>
''' Only adds rows and dictionary entries and never clears DTParamHandy or
''' DicPlantillasOmanPorGrupo, so a second call adds another set of group rows.
''' </summary>
Private Sub AJusteDeOpciones()

        ' Como he puesto los grupos para quitarme problemas ahora aun tengo que tener todo rellenar
        ' por si me buscan desde ordenes anteriores.

        If ConfigGrupos.G1_Grupo_Activo Then
            ' NewGruposTrabajoRow only creates a detached row with the table's schema; it joins
            ' the table at AddGruposTrabajoRow below, once every field is set.
            Dim drGP1 As DsParametrosHandyTPV.GruposTrabajoRow = DTParamHandy.NewGruposTrabajoRow
            drGP1.CodGrupoTrabajo = 1
            ' An empty or Nothing description falls back to the text from Traduc(3041) followed by
            ' the group number, e.g. Traduc(3041) & " 1" for group 1.
            If String.IsNullOrEmpty(ConfigGrupos.G1_Descripcion) Then drGP1.Descripcion = Traduc(3041) & " 1" Else drGP1.Descripcion = ConfigGrupos.G1_Descripcion
            drGP1.Num_Plantilla = ConfigGrupos.G1_Num_Plantilla

            drGP1.Num_Perfil_DepArt = ConfigGrupos.G1_Num_Perfil_DepArt
            drGP1.Peticion_Comensales = ConfigGrupos.G1_Peticion_Comensales
            drGP1.Obligatorio_EntrarComensales = ConfigGrupos.G1_Obligatorio_EntrarComensales
            drGP1.Aplicar_Hora_Feliz = ConfigGrupos.G1_Aplicar_Hora_Feliz
            drGP1.Edicion_Aut_Menu = ConfigGrupos.G1_Edicion_Aut_Menu
            drGP1.Edicion_Aut_FastFood = ConfigGrupos.G1_Edicion_Aut_FastFood
            drGP1.Peticion_Cambio = ConfigGrupos.G1_Peticion_Cambio
            drGP1.Modo_Nombres_Largos = ConfigGrupos.G1_Modo_Nombres_Largos
            drGP1.Visualizar_Nivel_Comandas = ConfigGrupos.G1_Visualizar_Nivel_Comandas
            ' The flag is the inverse of Ticket_Mesa and picks the printer and design set that
            ' follows: Ticket_Mesa = False gives UsarSerieDeBarra = True and the four TicBarra
            ' settings, while True gives the TicMesa ones.
            drGP1.UsarSerieDeBarra = Not ConfigGrupos.G1_Ticket_Mesa
            If drGP1.UsarSerieDeBarra = True Then
                drGP1.Impresora_Documento = ConfigGrupos.G1_Impresora_TicBarra
                drGP1.Impresora_Comprobante = ConfigGrupos.G1_Impresora_Comprobante_TicBarra
                drGP1.Diseno_Documento = ConfigGrupos.G1_Diseno_TicBarra
                drGP1.Diseno_Comprobante = ConfigGrupos.G1_Diseno_Comprobante_TicBarra
            Else
                drGP1.Impresora_Documento = ConfigGrupos.G1_Impresora_TicMesa
                drGP1.Impresora_Comprobante = ConfigGrupos.G1_Impresora_Comprobante_TicMesa
                drGP1.Diseno_Documento = ConfigGrupos.G1_Diseno_TicMesa
                drGP1.Diseno_Comprobante = ConfigGrupos.G1_Diseno_Comprobante_TicMesa
            End If

            drGP1.Salon1 = ConfigGrupos.G1_Salon1
            drGP1.Salon2 = ConfigGrupos.G1_Salon2
            drGP1.Salon3 = ConfigGrupos.G1_Salon3
            drGP1.Salon4 = ConfigGrupos.G1_Salon4
            drGP1.Salon5 = ConfigGrupos.G1_Salon5
            ' Convert.ToInt32 stores the setting as an integer; a Boolean setting becomes 1 for
            ' True and 0 for False.
            drGP1.Tipo_PagoDirecto = Convert.ToInt32(ConfigGrupos.G1_Pago_Directo)
            ' This display type and Utilizar_FormasDePago_DelTpv below get the same fixed values
            ' for every group and are not read from ConfigGrupos.
            drGP1.Tipo_Visualizacion_Comanda = CShort(0)
            drGP1.No_Permitir_Cambio_Empleado_Por_Operacion = ConfigGrupos.G1_No_Permitir_Cambio_Empleado_Por_Operacion

            drGP1.Utilizar_FormasDePago_DelTpv = True
            ' Group 1 never looks for a shared template and always loads its own lines.
            DTParamHandy.AddGruposTrabajoRow(drGP1)

            Dim TaPlant As New zTableAdapter
            Dim dtPlantillaOm As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
            ' The filter is built as text around Num_Plantilla, e.g. Num_Plantilla 7 gives
            ' "CodPlantilla = '7'", so only that template's lines reach dtPlantillaOm.
            TaPlant.Fill(dtPlantillaOm, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", drGP1.Num_Plantilla), "", False, True, "")
            ' The row object is the key, so later lookups must pass this same row instance.
            DicPlantillasOmanPorGrupo.Add(drGP1, dtPlantillaOm)

        End If


        If ConfigGrupos.G2_Grupo_Activo Then
            Dim drGP2 As DsParametrosHandyTPV.GruposTrabajoRow = DTParamHandy.NewGruposTrabajoRow
            drGP2.CodGrupoTrabajo = 2
            If String.IsNullOrEmpty(ConfigGrupos.G2_Descripcion) Then drGP2.Descripcion = Traduc(3041) & " 2" Else drGP2.Descripcion = ConfigGrupos.G2_Descripcion
            drGP2.Num_Plantilla = ConfigGrupos.G2_Num_Plantilla
            drGP2.Num_Perfil_DepArt = ConfigGrupos.G2_Num_Perfil_DepArt
            drGP2.Peticion_Comensales = ConfigGrupos.G2_Peticion_Comensales
            drGP2.Obligatorio_EntrarComensales = ConfigGrupos.G2_Obligatorio_EntrarComensales
            drGP2.Aplicar_Hora_Feliz = ConfigGrupos.G2_Aplicar_Hora_Feliz
            drGP2.Edicion_Aut_Menu = ConfigGrupos.G2_Edicion_Aut_Menu
            drGP2.Edicion_Aut_FastFood = ConfigGrupos.G2_Edicion_Aut_FastFood
            drGP2.Peticion_Cambio = ConfigGrupos.G2_Peticion_Cambio
            drGP2.Modo_Nombres_Largos = ConfigGrupos.G2_Modo_Nombres_Largos
            drGP2.Visualizar_Nivel_Comandas = ConfigGrupos.G2_Visualizar_Nivel_Comandas
            drGP2.UsarSerieDeBarra = Not ConfigGrupos.G2_Ticket_Mesa
            If drGP2.UsarSerieDeBarra = True Then
                drGP2.Impresora_Documento = ConfigGrupos.G2_Impresora_TicBarra
                drGP2.Impresora_Comprobante = ConfigGrupos.G2_Impresora_Comprobante_TicBarra
                drGP2.Diseno_Documento = ConfigGrupos.G2_Diseno_TicBarra
                drGP2.Diseno_Comprobante = ConfigGrupos.G2_Diseno_Comprobante_TicBarra
            Else
                drGP2.Impresora_Documento = ConfigGrupos.G2_Impresora_TicMesa
                drGP2.Impresora_Comprobante = ConfigGrupos.G2_Impresora_Comprobante_TicMesa
                drGP2.Diseno_Documento = ConfigGrupos.G2_Diseno_TicMesa
                drGP2.Diseno_Comprobante = ConfigGrupos.G2_Diseno_Comprobante_TicMesa
            End If

            drGP2.Salon1 = ConfigGrupos.G2_Salon1
            drGP2.Salon2 = ConfigGrupos.G2_Salon2
            drGP2.Salon3 = ConfigGrupos.G2_Salon3
            drGP2.Salon4 = ConfigGrupos.G2_Salon4
            drGP2.Salon5 = ConfigGrupos.G2_Salon5
            drGP2.Tipo_PagoDirecto = Convert.ToInt32(ConfigGrupos.G2_Pago_Directo)
            drGP2.Tipo_Visualizacion_Comanda = CShort(0)
            drGP2.No_Permitir_Cambio_Empleado_Por_Operacion = ConfigGrupos.G2_No_Permitir_Cambio_Empleado_Por_Operacion
            drGP2.Utilizar_FormasDePago_DelTpv = True
            ' Records whether an earlier group already loaded this template, which decides below
            ' whether a query is needed.
            Dim YaLoTenia As Boolean = False
            ' Select() with no filter returns every row now in the table, and each of those rows
            ' must already be a key in DicPlantillasOmanPorGrupo for the lookup to succeed.
            For Each drGT As DsParametrosHandyTPV.GruposTrabajoRow In Me.DTParamHandy.Select
                If drGT.Num_Plantilla = drGP2.Num_Plantilla Then
                    ' Example: if groups 1 and 2 both use template 5, both map to the same
                    ' DataTable, so a change to one group's lines is seen by the other.
                    DicPlantillasOmanPorGrupo.Add(drGP2, DicPlantillasOmanPorGrupo(drGT))
                    YaLoTenia = True
                    Exit For
                End If
            Next
            ' Adding the row only after the scan keeps the search from reaching drGP2 itself. With
            ' this line before the loop, an unshared template would match drGP2 and look up a key
            ' not yet in the dictionary.
            DTParamHandy.AddGruposTrabajoRow(drGP2)
            ' Only a template not seen in an earlier group triggers a new query.
            If YaLoTenia = False Then
                Dim TaPlant As New zTableAdapter
                Dim dtPlantillaOm As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
                TaPlant.Fill(dtPlantillaOm, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", drGP2.Num_Plantilla), "", False, True, "")
                DicPlantillasOmanPorGrupo.Add(drGP2, dtPlantillaOm)
            End If
        End If


        ' Group 3 follows the group 2 pattern. Its scan sees groups 1 and 2 when they are active
        ' and reuses the first matching row that Select returns.
        If ConfigGrupos.G3_Grupo_Activo Then
            Dim drGP3 As DsParametrosHandyTPV.GruposTrabajoRow = DTParamHandy.NewGruposTrabajoRow
            drGP3.CodGrupoTrabajo = 3
            If String.IsNullOrEmpty(ConfigGrupos.G3_Descripcion) Then drGP3.Descripcion = Traduc(3041) & " 3" Else drGP3.Descripcion = ConfigGrupos.G3_Descripcion
            drGP3.Num_Plantilla = ConfigGrupos.G3_Num_Plantilla
            drGP3.Num_Perfil_DepArt = ConfigGrupos.G3_Num_Perfil_DepArt
            drGP3.Peticion_Comensales = ConfigGrupos.G3_Peticion_Comensales
            drGP3.Obligatorio_EntrarComensales = ConfigGrupos.G3_Obligatorio_EntrarComensales
            drGP3.Aplicar_Hora_Feliz = ConfigGrupos.G3_Aplicar_Hora_Feliz
            drGP3.Edicion_Aut_Menu = ConfigGrupos.G3_Edicion_Aut_Menu
            drGP3.Edicion_Aut_FastFood = ConfigGrupos.G3_Edicion_Aut_FastFood
            drGP3.Peticion_Cambio = ConfigGrupos.G3_Peticion_Cambio
            drGP3.Modo_Nombres_Largos = ConfigGrupos.G3_Modo_Nombres_Largos
            drGP3.Visualizar_Nivel_Comandas = ConfigGrupos.G3_Visualizar_Nivel_Comandas
            ' Same inversion as groups 1 and 2: Ticket_Mesa = True selects the TicMesa printers
            ' and designs.
            drGP3.UsarSerieDeBarra = Not ConfigGrupos.G3_Ticket_Mesa
            If drGP3.UsarSerieDeBarra = True Then
                drGP3.Impresora_Documento = ConfigGrupos.G3_Impresora_TicBarra
                drGP3.Impresora_Comprobante = ConfigGrupos.G3_Impresora_Comprobante_TicBarra
                drGP3.Diseno_Documento = ConfigGrupos.G3_Diseno_TicBarra
                drGP3.Diseno_Comprobante = ConfigGrupos.G3_Diseno_Comprobante_TicBarra
            Else
                drGP3.Impresora_Documento = ConfigGrupos.G3_Impresora_TicMesa
                drGP3.Impresora_Comprobante = ConfigGrupos.G3_Impresora_Comprobante_TicMesa
                drGP3.Diseno_Documento = ConfigGrupos.G3_Diseno_TicMesa
                drGP3.Diseno_Comprobante = ConfigGrupos.G3_Diseno_Comprobante_TicMesa
            End If

            drGP3.Salon1 = ConfigGrupos.G3_Salon1
            drGP3.Salon2 = ConfigGrupos.G3_Salon2
            drGP3.Salon3 = ConfigGrupos.G3_Salon3
            drGP3.Salon4 = ConfigGrupos.G3_Salon4
            drGP3.Salon5 = ConfigGrupos.G3_Salon5
            drGP3.Tipo_PagoDirecto = Convert.ToInt32(ConfigGrupos.G3_Pago_Directo)
            drGP3.Tipo_Visualizacion_Comanda = CShort(0)
            drGP3.No_Permitir_Cambio_Empleado_Por_Operacion = ConfigGrupos.G3_No_Permitir_Cambio_Empleado_Por_Operacion
            drGP3.Utilizar_FormasDePago_DelTpv = True

            Dim YaLoTenia As Boolean = False
            For Each drGP As DsParametrosHandyTPV.GruposTrabajoRow In Me.DTParamHandy.Select
                If drGP.Num_Plantilla = drGP3.Num_Plantilla Then
                    DicPlantillasOmanPorGrupo.Add(drGP3, DicPlantillasOmanPorGrupo(drGP))
                    YaLoTenia = True
                    Exit For
                End If
            Next
            ' Added after the scan for the same reason as group 2's row.
            DTParamHandy.AddGruposTrabajoRow(drGP3)
            If YaLoTenia = False Then
                Dim TaPlant As New zTableAdapter
                Dim dtPlantillaOm As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
                ' Same filter format as the other groups, e.g. Num_Plantilla 9 gives "CodPlantilla
                ' = '9'".
                TaPlant.Fill(dtPlantillaOm, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", drGP3.Num_Plantilla), "", False, True, "")
                DicPlantillasOmanPorGrupo.Add(drGP3, dtPlantillaOm)
            End If
        End If

    End Sub

End Class
