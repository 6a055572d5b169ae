' Builds work-group rows in GruposTrabajo from the flat G1_, G2_ and G3_ parameter fields,
' handling only groups whose active flag is True. For each group added, it stores that group's
' template lines in LineasPlantillaGrupos, keyed by the group row. The first group always queries
' its template lines through zTableAdapter. Groups 2 and 3 first search the rows already in
' GruposTrabajo for one with the same Num_Plantilla and reuse that entry when found. Because the
' search runs before the new row is added, the order of the three blocks decides which group's
' lines get reused.
Imports CapaDatos
Imports CapaUtil

Partial Public Class WorkGroupLoader
    Inherits Perifericos.OmanAntenaBase

    ''' <summary>
    ''' CodGrupoTrabajo is fixed per block, not a running count. With only groups 1 and 3 active,
    ''' the table holds codes 1 and 3.
    ''' </summary>
    Private Sub CargarGruposTrabajo()
        If Me.Parametros.G1_Grupo_Activo = True Then
            Dim grupo1 As DsParametrosHandyTPV.GruposTrabajoRow = Me.GruposTrabajo.NewGruposTrabajoRow
            grupo1.CodGrupoTrabajo = 1
            ' An empty or Nothing description falls back to the translated text followed by the
            ' group number, for example "<text> 1".
            If String.IsNullOrEmpty(Me.Parametros.G1_Descripcion) Then
                grupo1.Descripcion = Traducs.Traducs.Traduc(3041) & " 1"
            Else
                grupo1.Descripcion = Me.Parametros.G1_Descripcion
            End If
            grupo1.Num_Plantilla = Me.Parametros.G1_Num_Plantilla
            grupo1.Num_Perfil_DepArt = Me.Parametros.G1_Num_Perfil_DepArt
            grupo1.Peticion_Comensales = Me.Parametros.G1_Peticion_Comensales
            grupo1.Obligatorio_EntrarComensales = Me.Parametros.G1_Obligatorio_EntrarComensales
            grupo1.Aplicar_Hora_Feliz = Me.Parametros.G1_Aplicar_Hora_Feliz
            grupo1.Edicion_Aut_Menu = Me.Parametros.G1_Edicion_Aut_Menu
            grupo1.Edicion_Aut_FastFood = Me.Parametros.G1_Edicion_Aut_FastFood
            grupo1.Peticion_Cambio = Me.Parametros.G1_Peticion_Cambio
            grupo1.Modo_Nombres_Largos = Me.Parametros.G1_Modo_Nombres_Largos
            grupo1.Visualizar_Nivel_Comandas = Me.Parametros.G1_Visualizar_Nivel_Comandas
            ' UsarSerieDeBarra is the inverse of Ticket_Mesa. It selects which set of four printer
            ' and design parameters is copied: the TicBarra set when True, the TicMesa set when
            ' False.
            grupo1.UsarSerieDeBarra = Not Me.Parametros.G1_Ticket_Mesa
            If grupo1.UsarSerieDeBarra Then
                grupo1.Impresora_Documento = Me.Parametros.G1_Impresora_TicBarra
                grupo1.Impresora_Comprobante = Me.Parametros.G1_Impresora_Comprobante_TicBarra
                grupo1.Diseno_Documento = Me.Parametros.G1_Diseno_TicBarra
                grupo1.Diseno_Comprobante = Me.Parametros.G1_Diseno_Comprobante_TicBarra
            Else
                grupo1.Impresora_Documento = Me.Parametros.G1_Impresora_TicMesa
                grupo1.Impresora_Comprobante = Me.Parametros.G1_Impresora_Comprobante_TicMesa
                grupo1.Diseno_Documento = Me.Parametros.G1_Diseno_TicMesa
                grupo1.Diseno_Comprobante = Me.Parametros.G1_Diseno_Comprobante_TicMesa
            End If
            grupo1.Salon1 = Me.Parametros.G1_Salon1
            grupo1.Salon2 = Me.Parametros.G1_Salon2
            grupo1.Salon3 = Me.Parametros.G1_Salon3
            grupo1.Salon4 = Me.Parametros.G1_Salon4
            grupo1.Salon5 = Me.Parametros.G1_Salon5
            ' The direct-payment parameter is stored through Convert.ToInt32. Visualization type
            ' and the use of TPV payment methods are set to fixed values for every group, not read
            ' from parameters.
            grupo1.Tipo_PagoDirecto = Convert.ToInt32(Me.Parametros.G1_Pago_Directo)
            grupo1.Tipo_Visualizacion_Comanda = 0
            grupo1.No_Permitir_Cambio_Empleado_Por_Operacion = Me.Parametros.G1_No_Permitir_Cambio_Empleado_Por_Operacion
            grupo1.Utilizar_FormasDePago_DelTpv = True
            ' The row is added before its lines are loaded. Group 1 performs no search, so it
            ' always gets its own freshly filled table.
            Me.GruposTrabajo.AddGruposTrabajoRow(grupo1)
            Dim adaptador As New zTableAdapter
            Dim lineas As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
            ' The filter embeds Num_Plantilla in quotes, so template 5 gives "CodPlantilla = '5'".
            adaptador.Fill(lineas, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", grupo1.Num_Plantilla), "", False, True, "")
            ' Later groups find these lines through this entry when they share the same template.
            Me.LineasPlantillaGrupos.Add(grupo1, lineas)
        End If
        If Me.Parametros.G2_Grupo_Activo = True Then
            Dim grupo2 As DsParametrosHandyTPV.GruposTrabajoRow = Me.GruposTrabajo.NewGruposTrabajoRow
            ' Group 2 follows the same field mapping as group 1. It differs only in how its
            ' template lines are obtained.
            grupo2.CodGrupoTrabajo = 2
            If String.IsNullOrEmpty(Me.Parametros.G2_Descripcion) Then
                grupo2.Descripcion = Traducs.Traducs.Traduc(3041) & " 2"
            Else
                grupo2.Descripcion = Me.Parametros.G2_Descripcion
            End If
            grupo2.Num_Plantilla = Me.Parametros.G2_Num_Plantilla
            grupo2.Num_Perfil_DepArt = Me.Parametros.G2_Num_Perfil_DepArt
            grupo2.Peticion_Comensales = Me.Parametros.G2_Peticion_Comensales
            grupo2.Obligatorio_EntrarComensales = Me.Parametros.G2_Obligatorio_EntrarComensales
            grupo2.Aplicar_Hora_Feliz = Me.Parametros.G2_Aplicar_Hora_Feliz
            grupo2.Edicion_Aut_Menu = Me.Parametros.G2_Edicion_Aut_Menu
            grupo2.Edicion_Aut_FastFood = Me.Parametros.G2_Edicion_Aut_FastFood
            grupo2.Peticion_Cambio = Me.Parametros.G2_Peticion_Cambio
            grupo2.Modo_Nombres_Largos = Me.Parametros.G2_Modo_Nombres_Largos
            grupo2.Visualizar_Nivel_Comandas = Me.Parametros.G2_Visualizar_Nivel_Comandas
            grupo2.UsarSerieDeBarra = Not Me.Parametros.G2_Ticket_Mesa
            If grupo2.UsarSerieDeBarra Then
                grupo2.Impresora_Documento = Me.Parametros.G2_Impresora_TicBarra
                grupo2.Impresora_Comprobante = Me.Parametros.G2_Impresora_Comprobante_TicBarra
                grupo2.Diseno_Documento = Me.Parametros.G2_Diseno_TicBarra
                grupo2.Diseno_Comprobante = Me.Parametros.G2_Diseno_Comprobante_TicBarra
            Else
                grupo2.Impresora_Documento = Me.Parametros.G2_Impresora_TicMesa
                grupo2.Impresora_Comprobante = Me.Parametros.G2_Impresora_Comprobante_TicMesa
                grupo2.Diseno_Documento = Me.Parametros.G2_Diseno_TicMesa
                grupo2.Diseno_Comprobante = Me.Parametros.G2_Diseno_Comprobante_TicMesa
            End If
            grupo2.Salon1 = Me.Parametros.G2_Salon1
            grupo2.Salon2 = Me.Parametros.G2_Salon2
            grupo2.Salon3 = Me.Parametros.G2_Salon3
            grupo2.Salon4 = Me.Parametros.G2_Salon4
            grupo2.Salon5 = Me.Parametros.G2_Salon5
            grupo2.Tipo_PagoDirecto = Convert.ToInt32(Me.Parametros.G2_Pago_Directo)
            grupo2.Tipo_Visualizacion_Comanda = 0
            grupo2.No_Permitir_Cambio_Empleado_Por_Operacion = Me.Parametros.G2_No_Permitir_Cambio_Empleado_Por_Operacion
            grupo2.Utilizar_FormasDePago_DelTpv = True
            ' encontrado records whether an earlier group already uses the same template, so the
            ' query below can be skipped.
            Dim encontrado As Boolean = False
            ' The search runs before grupo2 is added, so it can only match rows already in the
            ' table, never itself.
            For Each existente As DsParametrosHandyTPV.GruposTrabajoRow In Me.GruposTrabajo.Select()
                If existente.Num_Plantilla = grupo2.Num_Plantilla Then
                    ' The lines stored for the matching group are reused without a new query. If
                    ' group 1 has template 4 and group 2 also has template 4, group 2 receives
                    ' group 1's entry.
                    Me.LineasPlantillaGrupos.Add(grupo2, Me.LineasPlantillaGrupos.Item(existente))
                    encontrado = True
                    Exit For
                End If
            Next
            ' Adding the row only after the search keeps the comparison limited to earlier groups.
            Me.GruposTrabajo.AddGruposTrabajoRow(grupo2)
            ' The query runs only when no earlier group shares the template, which gives every
            ' added group exactly one entry in LineasPlantillaGrupos.
            If encontrado = False Then
                Dim adaptador As New zTableAdapter
                Dim lineas As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
                adaptador.Fill(lineas, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", grupo2.Num_Plantilla), "", False, True, "")
                Me.LineasPlantillaGrupos.Add(grupo2, lineas)
            End If
        End If
        If Me.Parametros.G3_Grupo_Activo = True Then
            Dim grupo3 As DsParametrosHandyTPV.GruposTrabajoRow = Me.GruposTrabajo.NewGruposTrabajoRow
            ' Group 3 repeats the group 2 logic with G3_ fields. Its search can match group 1 or
            ' group 2.
            grupo3.CodGrupoTrabajo = 3
            If String.IsNullOrEmpty(Me.Parametros.G3_Descripcion) Then
                grupo3.Descripcion = Traducs.Traducs.Traduc(3041) & " 3"
            Else
                grupo3.Descripcion = Me.Parametros.G3_Descripcion
            End If
            grupo3.Num_Plantilla = Me.Parametros.G3_Num_Plantilla
            grupo3.Num_Perfil_DepArt = Me.Parametros.G3_Num_Perfil_DepArt
            grupo3.Peticion_Comensales = Me.Parametros.G3_Peticion_Comensales
            grupo3.Obligatorio_EntrarComensales = Me.Parametros.G3_Obligatorio_EntrarComensales
            grupo3.Aplicar_Hora_Feliz = Me.Parametros.G3_Aplicar_Hora_Feliz
            grupo3.Edicion_Aut_Menu = Me.Parametros.G3_Edicion_Aut_Menu
            grupo3.Edicion_Aut_FastFood = Me.Parametros.G3_Edicion_Aut_FastFood
            grupo3.Peticion_Cambio = Me.Parametros.G3_Peticion_Cambio
            grupo3.Modo_Nombres_Largos = Me.Parametros.G3_Modo_Nombres_Largos
            grupo3.Visualizar_Nivel_Comandas = Me.Parametros.G3_Visualizar_Nivel_Comandas
            ' The same inversion as in the other groups chooses between the TicBarra and TicMesa
            ' printers and designs.
            grupo3.UsarSerieDeBarra = Not Me.Parametros.G3_Ticket_Mesa
            If grupo3.UsarSerieDeBarra Then
                grupo3.Impresora_Documento = Me.Parametros.G3_Impresora_TicBarra
                grupo3.Impresora_Comprobante = Me.Parametros.G3_Impresora_Comprobante_TicBarra
                grupo3.Diseno_Documento = Me.Parametros.G3_Diseno_TicBarra
                grupo3.Diseno_Comprobante = Me.Parametros.G3_Diseno_Comprobante_TicBarra
            Else
                grupo3.Impresora_Documento = Me.Parametros.G3_Impresora_TicMesa
                grupo3.Impresora_Comprobante = Me.Parametros.G3_Impresora_Comprobante_TicMesa
                grupo3.Diseno_Documento = Me.Parametros.G3_Diseno_TicMesa
                grupo3.Diseno_Comprobante = Me.Parametros.G3_Diseno_Comprobante_TicMesa
            End If
            grupo3.Salon1 = Me.Parametros.G3_Salon1
            grupo3.Salon2 = Me.Parametros.G3_Salon2
            grupo3.Salon3 = Me.Parametros.G3_Salon3
            grupo3.Salon4 = Me.Parametros.G3_Salon4
            grupo3.Salon5 = Me.Parametros.G3_Salon5
            grupo3.Tipo_PagoDirecto = Convert.ToInt32(Me.Parametros.G3_Pago_Directo)
            grupo3.Tipo_Visualizacion_Comanda = 0
            grupo3.No_Permitir_Cambio_Empleado_Por_Operacion = Me.Parametros.G3_No_Permitir_Cambio_Empleado_Por_Operacion
            grupo3.Utilizar_FormasDePago_DelTpv = True
            Dim encontrado As Boolean = False
            ' The search stops at the first matching row. If groups 1 and 2 both use template 6,
            ' group 3 receives the entry found first in the order returned by Select().
            For Each existente As DsParametrosHandyTPV.GruposTrabajoRow In Me.GruposTrabajo.Select()
                If existente.Num_Plantilla = grupo3.Num_Plantilla Then
                    ' When group 1 is inactive and groups 2 and 3 share a template, group 3 reuses
                    ' the lines queried for group 2.
                    Me.LineasPlantillaGrupos.Add(grupo3, Me.LineasPlantillaGrupos.Item(existente))
                    encontrado = True
                    Exit For
                End If
            Next
            ' The row is added after the search, as in group 2, so it does not compare against
            ' itself.
            Me.GruposTrabajo.AddGruposTrabajoRow(grupo3)
            ' A template not used by any earlier group is queried here. For example, groups 1 and
            ' 2 on template 4 with group 3 on template 6 triggers this query only for group 3.
            If encontrado = False Then
                Dim adaptador As New zTableAdapter
                Dim lineas As New DsConfigGalvonia.Plantilla_Galvonia_LineasDataTable
                ' The filter string is built the same way as for the other groups, quoting
                ' Num_Plantilla inside CodPlantilla = '...'.
                adaptador.Fill(lineas, "*", "Plantilla_Galvonia_Lineas", String.Format("CodPlantilla = '{0}'", grupo3.Num_Plantilla), "", False, True, "")
                Me.LineasPlantillaGrupos.Add(grupo3, lineas)
            End If
        End If
    End Sub

End Class
