' Merges the menu components of two orders, taken from menu rows whose Imp_Aux is not empty, under
' one new shared order line in each order. FusionarComponentesMenu first matches A's menu rows
' with B's. It then gathers the keys of components that carry their own comment, so those stay in
' place. ExtraerComponentesMenu deletes the remaining components and returns copies that are not
' yet in any table. A new line, numbered above both orders' highest line, is added, the copies are
' re-added under it with fresh numbers and paired across orders, and both menu tables then accept
' their changes.
Imports CapaDatos
Imports CapaUtil

Partial Public Class ComandaMerger
    Inherits ServicioImpresionCocina

    Private Sub FusionarComponentesMenu(ByRef comandaA As Order2, ByRef comandaB As Order2)
        Dim menusA As DsComandas.Comandas_MenusDataTable = comandaA.Lin(3)
        Dim menusB As DsComandas.Comandas_MenusDataTable = comandaB.Lin(3)

        Dim menusAuxA As DsComandas.Comandas_MenusRow()
        Dim menusAuxB As DsComandas.Comandas_MenusRow()
        ' DataTable.Select comparisons with null are not true, so rows whose Imp_Aux is null are
        ' left out here along with empty ones.
        menusAuxA = menusA.Select("Imp_Aux <> ''")
        menusAuxB = menusB.Select("Imp_Aux <> ''")

        ' With no such rows in either order there is nothing to merge, and the comment tables are
        ' never read.
        If menusAuxA.Length = 0 AndAlso menusAuxB.Length = 0 Then Exit Sub

        Dim comentariosA As DsComandas.Comandas_ComentariosDataTable = comandaA.Lin(2)
        Dim comentariosB As DsComandas.Comandas_ComentariosDataTable = comandaB.Lin(2)

        Dim clavesA As New List(Of ComandaLines.ClaveLineaComanda)
        Dim clavesB As New List(Of ComandaLines.ClaveLineaComanda)
        Dim componentesA As List(Of DsComandas.Comandas_MenusRow)
        Dim componentesB As List(Of DsComandas.Comandas_MenusRow)

        For Each menuA As DsComandas.Comandas_MenusRow In menusAuxA
            ' B's row is looked up with A's six key values; it counts as a twin only if PLU and
            ' Descripcion also agree.
            Dim menuB As DsComandas.Comandas_MenusRow = menusB.FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandaLinea(menuA.Tipo, menuA.Salon_Barra, menuA.Numero_Referencia, menuA.Terminal, menuA.Linea_Comanda, menuA.Linea)
            If Not menuB Is Nothing AndAlso menuA.PLU = menuB.PLU AndAlso menuA.Descripcion = menuB.Descripcion Then
                ' The filter finds comments attached to this component (Tipo_Desglose 1 at its
                ' Linea_Comanda and Linea). With no comment in either order, B only takes A's
                ' print level and the row is extracted and merged later; otherwise the key goes
                ' into both exclusion lists and neither order moves it.
                If comentariosA.Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", menuA.Linea_Comanda, 1, menuA.Linea)).Length = 0 AndAlso _
                    comentariosB.Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", menuA.Linea_Comanda, 1, menuA.Linea)).Length = 0 Then
                    menuB.Nivel_Impresion = menuA.Nivel_Impresion
                Else
                    Dim claveA As ComandaLines.ClaveLineaComanda
                    claveA = New ComandaLines.ClaveLineaComanda
                    claveA.IdComanda = CInt(menuA.Linea_Comanda)
                    claveA.IdLinea = CInt(menuA.Linea)
                    clavesA.Add(claveA)

                    Dim claveB As ComandaLines.ClaveLineaComanda
                    claveB = New ComandaLines.ClaveLineaComanda
                    ' B's key is built from A's values, which equal menuB's because menuB was
                    ' found by that same key.
                    claveB.IdComanda = CInt(menuA.Linea_Comanda)
                    claveB.IdLinea = CInt(menuA.Linea)
                    clavesB.Add(claveB)
                End If
            ElseIf comentariosA.Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", menuA.Linea_Comanda, 1, menuA.Linea)).Length > 0 Then
                Dim claveComentario As ComandaLines.ClaveLineaComanda
                claveComentario = New ComandaLines.ClaveLineaComanda
                claveComentario.IdComanda = CInt(menuA.Linea_Comanda)
                claveComentario.IdLinea = CInt(menuA.Linea)
                clavesA.Add(claveComentario)
            End If
        Next

        ' A B row not already excluded by the pass over A is excluded here when B has its own
        ' comment on it, for example a commented B row with no twin in A.
        For Each menuB As DsComandas.Comandas_MenusRow In menusAuxB
            Dim clave As ComandaLines.ClaveLineaComanda
            clave = New ComandaLines.ClaveLineaComanda
            clave.IdComanda = CInt(menuB.Linea_Comanda)
            clave.IdLinea = CInt(menuB.Linea)
            If Not clavesB.Contains(clave) AndAlso comentariosB.Select(String.Format("Linea_Comandas = '{0}' AND Tipo_Desglose = '{1}' AND Linea_Desglose = '{2}'", menuB.Linea_Comanda, 1, menuB.Linea)).Length > 0 Then
                clavesB.Add(clave)
            End If
        Next

        ' After these calls the extracted components are deleted in their orders and exist only as
        ' copies in these lists.
        componentesA = Me.ExtraerComponentesMenu(comandaA, menusAuxA, clavesA)
        componentesB = Me.ExtraerComponentesMenu(comandaB, menusAuxB, clavesB)
        If componentesA.Count = 0 AndAlso componentesB.Count = 0 Then Exit Sub

        Dim lineaMenu As Decimal
        lineaMenu = 0
        Dim nuevaLinea As Decimal
        ' The shared number is one above the larger of the two values MaxDecimalDeColumna returns
        ' for Linea; values 4 and 7 give 8.
        nuevaLinea = Math.Max(zDatos.MaxDecimalDeColumna(comandaA.Lin(1), "Linea", "", True), zDatos.MaxDecimalDeColumna(comandaB.Lin(1), "Linea", "", True)) + 1
        Dim lineaA As DsComandas.Comandas_LineasRow
        Dim lineaB As DsComandas.Comandas_LineasRow
        lineaA = comandaA.Lin(1).NewRow
        lineaB = comandaB.Lin(1).NewRow
        ' The new line copies the order line that held the first extracted component, taken from A
        ' when A has components and that line exists, otherwise from B; both new rows end up with
        ' identical values.
        If componentesA.Count > 0 Then
            Dim lineasOrigen() As DataRow = comandaA.Lin(1).Select(String.Format("Linea = {0}", componentesA(0).Linea_Comanda))
            If lineasOrigen.Length > 0 Then
                zDatos.CopiaDataRow(lineaA, lineasOrigen(0))
                lineaA.Linea = nuevaLinea
                zDatos.CopiaDataRow(lineaB, lineaA)
            Else
                zDatos.CopiaDataRow(lineaB, comandaB.Lin(1).Select(String.Format("Linea = {0}", componentesB(0).Linea_Comanda))(0))
                lineaB.Linea = nuevaLinea
                zDatos.CopiaDataRow(lineaA, lineaB)
            End If
        Else
            zDatos.CopiaDataRow(lineaB, comandaB.Lin(1).Select(String.Format("Linea = {0}", componentesB(0).Linea_Comanda))(0))
            lineaB.Linea = nuevaLinea
            zDatos.CopiaDataRow(lineaA, lineaB)
        End If

        CType(comandaA.Lin(1), DsComandas.Comandas_LineasDataTable).AddComandas_LineasRow(lineaA)
        ' B gets the new line only when its Cabecera is set, while A always gets it.
        If comandaB.Cabecera IsNot Nothing Then CType(comandaB.Lin(1), DsComandas.Comandas_LineasDataTable).AddComandas_LineasRow(lineaB)

        ' Components are numbered 1, 2, 3 and so on under the new line in A's order; those with
        ' zero Unidades are dropped and take no number.
        For Each componenteA As DsComandas.Comandas_MenusRow In componentesA
            Dim coincidente As DsComandas.Comandas_MenusRow = Nothing
            If componenteA.Unidades <> 0 Then
                lineaMenu = lineaMenu + 1
                componenteA.Linea_Comanda = nuevaLinea
                componenteA.Linea = lineaMenu
                menusA.AddComandas_MenusRow(componenteA)

                'Las iguales se quitan de componentesB
                For Each componenteB As DsComandas.Comandas_MenusRow In componentesB
                    ' The first B component equal in PLU, Descripcion and Nivel_Impresion gets A's
                    ' number and leaves the list, so it can pair only once.
                    If componenteA.PLU = componenteB.PLU AndAlso _
                       componenteA.Descripcion = componenteB.Descripcion And _
                       componenteA.Nivel_Impresion = componenteB.Nivel_Impresion Then
                        coincidente = componenteB
                        Exit For
                    End If
                Next
                If Not coincidente Is Nothing Then
                    coincidente.Linea_Comanda = nuevaLinea
                    coincidente.Linea = lineaMenu
                    If coincidente.Unidades <> 0 Then
                        coincidente.Linea = lineaMenu
                        menusB.AddComandas_MenusRow(coincidente)
                    End If
                    componentesB.Remove(coincidente)
                End If
            End If
        Next
        ' B components left without an equal in A keep the Linea_Comanda and Linea they had when
        ' extracted.
        For Each restante As DsComandas.Comandas_MenusRow In componentesB
            If restante.Unidades <> 0 Then
                menusB.AddComandas_MenusRow(restante)
            End If
        Next
        ' AcceptChanges commits the deletions made during extraction and marks the added rows as
        ' unchanged.
        menusA.AcceptChanges()
        menusB.AcceptChanges()

    End Sub


    ''' <summary>
    ''' Takes out of an order the menu components to merge: those of Componentes whose key is not
    ''' in Excluidas (a component with its own comment stays where it is). Each one taken comes
    ''' back as a new row of the order's menu table, a copy not yet added, while the component
    ''' itself is removed, so the caller can add it again under the shared line.
    ''' </summary>
    Private Function ExtraerComponentesMenu(ByVal Comanda As Order2, ByVal Componentes As DsComandas.Comandas_MenusRow(), ByVal Excluidas As List(Of ComandaLines.ClaveLineaComanda)) As List(Of DsComandas.Comandas_MenusRow)
        Dim Resultado As New List(Of DsComandas.Comandas_MenusRow)
        Dim Menus As DsComandas.Comandas_MenusDataTable = Comanda.Lin(3)
        For Each Componente As DsComandas.Comandas_MenusRow In Componentes
            ' A row that is deleted or detached is skipped, so a component is taken at most once.
            If Componente.RowState = DataRowState.Deleted OrElse Componente.RowState = DataRowState.Detached Then Continue For
            Dim Clave As New ComandaLines.ClaveLineaComanda
            Clave.IdComanda = CInt(Componente.Linea_Comanda)
            Clave.IdLinea = CInt(Componente.Linea)
            If Excluidas.Contains(Clave) Then Continue For
            ' The values are copied before Delete because a deleted row's current values can no
            ' longer be read.
            Dim Copia As DsComandas.Comandas_MenusRow = Menus.NewComandas_MenusRow()
            zDatos.CopiaDataRow(Copia, Componente)
            Resultado.Add(Copia)
            Componente.Delete()
        Next
        Return Resultado
    End Function

End Class
