' Keeps a terminal profile's line tables in step with the department and article masters:
' department lines (table 1), article lines (table 2) and subdepartment lines (table 3) all hang
' off one profile header. The constructor links the header and, optionally, the three line tables
' under those numbers, and the EnlaceTipado overrides store the rows they receive in the typed
' fields. ValidarCampoLineas then checks one changed column of the current line, copies
' descriptive data from the looked-up department or article, and reports problems only through
' MsgError. Article lines are filled by ActuaArticuloPerfil, which both the Cod_Articulo check and
' CopiarDatosArticulo use. BorrarArticulo and AplicarPrecioTemporal act on every non-deleted
' article line that holds a given code.
Imports CapaUtil
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class ProfileLineValidator
    Inherits zMantenimiento

    ' Typed views: the profile header (Perfiles_Terminal) and the current row of each line table,
    ' 1 department lines, 2 article lines, 3 subdepartment lines.
    Public Perfiles_Perfiles As DsPerfilesArticulos.Perfiles_TerminalRow
    ''' <summary>
    ''' ValidarCampoLineas reads and writes through these fields, so each must refer to the row
    ''' being edited when a check for its table runs; they are set only by EnlaceTipadoLineas,
    ''' except where a loop reuses one.
    ''' </summary>
    Public Departamentos_Perfiles As DsPerfilesArticulos.Departamentos_PerfilesRow
    Public Articulos_Perfil As DsPerfilesArticulos.Articulos_PerfilRow
    Public DtDepartAsociados_PA As DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow

    ''' <summary>
    ''' Department the article lines being entered belong to; 0 accepts an article of any
    ''' department.
    ''' </summary>
    Public nDptoPerfil As Decimal

    ''' <summary>
    ''' pLineas links the three line tables to the profile header.
    ''' </summary>
    Public Sub New(ByVal pLineas As Boolean)
        ' The argument 0 is passed through unchanged to the base constructor.
        MyBase.New(0)
        EnlaceCabecera(New DsPerfilesArticulos.Perfiles_TerminalDataTable)
        ' The numbers 1, 2 and 3 given to EnlaceLineas are the same ones that EnlaceTipadoLineas
        ' and ValidarCampoLineas test, so the table behind each number must not change without
        ' updating both.
        If pLineas Then
            EnlaceLineas(1, New DsPerfilesArticulos.Departamentos_PerfilesDataTable)
            EnlaceLineas(2, New DsPerfilesArticulos.Articulos_PerfilDataTable)
            EnlaceLineas(3, New DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable)
        End If
    End Sub

    ''' <summary>
    ''' Brings the profile's line for the article up to date with the article's sale settings. With
    ''' pNuevo a profile that lacks the article gets a new line for it, placed last.
    ''' </summary>
    Public Sub CopiarDatosArticulo(ByVal pArticulo As DsArticulos.ArticulosRow, Optional ByVal pNuevo As Boolean = False)
        ' fLinea ends as the matching row, fMaxLinea as the highest Linea and fMaxPosicion as the
        ' highest screen position. All three start empty or at zero, so an empty table gives a new
        ' line numbered 1 at position 1.
        Dim fLinea As DsPerfilesArticulos.Articulos_PerfilRow = Nothing
        Dim fMaxLinea As Decimal = 0
        Dim fMaxPosicion As Decimal = 0
        ' Select() with no arguments returns only current rows, so deleted rows count neither as a
        ' match nor toward the maximums. If several rows hold the code, each one overwrites
        ' fLinea, so the last one found is the one updated.
        For Each fFila As DsPerfilesArticulos.Articulos_PerfilRow In Lin(2).Select()
            If fFila.Cod_Articulo = pArticulo.Codigo Then fLinea = fFila
            If fFila.Linea > fMaxLinea Then fMaxLinea = fFila.Linea
            ' Rows with a null Posicion_Pantalla are skipped. For example, rows with Linea 1, 2
            ' and 5 and positions 3, null and 4 give fMaxLinea 5 and fMaxPosicion 4.
            If Not fFila.IsNull("Posicion_Pantalla") AndAlso fFila.Posicion_Pantalla > fMaxPosicion Then fMaxPosicion = fFila.Posicion_Pantalla
        Next
        If fLinea Is Nothing Then
            ' Without pNuevo, an article that is not in the profile is ignored and nothing is
            ' added.
            If Not pNuevo Then Exit Sub
            fLinea = CType(Lin(2).NewRow(), DsPerfilesArticulos.Articulos_PerfilRow)
            ' Perfiles_Perfiles must already point at the header row; if it is Nothing, this line
            ' throws.
            fLinea.Perfil = Perfiles_Perfiles.Codigo
            ' Continuing the example above, the new row gets Linea 6 and Posicion_Pantalla 5,
            ' which places it after every existing line.
            fLinea.Linea = fMaxLinea + 1
            fLinea.Posicion_Pantalla = fMaxPosicion + 1
            fLinea.Cod_Articulo = pArticulo.Codigo
            Lin(2).Rows.Add(fLinea)
        End If
        ' The sale settings are copied whether the line was just created or already existed.
        ActuaArticuloPerfil(fLinea, pArticulo)
    End Sub

    ''' <summary>
    ''' Takes the article's lines out of the profile.
    ''' </summary>
    Public Sub BorrarArticulo(ByVal pCodigo As Decimal)
        ' Select() returns an array snapshot, so deleting rows inside the loop does not disturb
        ' the enumeration. Every current row with the code is marked deleted, not just the first.
        For Each fFila As DsPerfilesArticulos.Articulos_PerfilRow In Lin(2).Select()
            If fFila.Cod_Articulo = pCodigo Then fFila.Delete()
        Next
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' The DataRow is converted to the typed header row on assignment, so a row from another
        ' table would fail to convert here.
        Perfiles_Perfiles = dr
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(ByVal nTabla As Integer, ByRef dr As DataRow)
        ' Only the field for the given table number changes; the other two keep the rows they last
        ' received.
        If nTabla = 1 Then Departamentos_Perfiles = dr
        If nTabla = 2 Then Articulos_Perfil = dr
        If nTabla = 3 Then DtDepartAsociados_PA = dr
    End Sub
    ''' <summary>
    ''' Each check reads the column's value from the typed current row, not from Value, which is
    ''' never assigned here. A non-empty MsgError is the only failure signal, and several ifs can
    ''' run for one call, with the last message written being the one that stays.
    ''' </summary>
    Protected Overrides Sub ValidarCampoLineas(ByVal NumLin As Integer, ByRef c As System.Data.DataColumn, ByRef myRowX As System.Data.DataRow, ByRef Value As Object, ByRef MsgError As String)
        If NumLin = 1 Then
            If c.ColumnName = "Cod_Departamento" Then
                ' The department lookups that read DtDepart.Lin(1) are built with True as their
                ' first argument. The subdepartment lookup further down reads no lines and passes
                ' False.
                Dim DtDepart As New DepartmentLookup(True, False)
                If DtDepart.Leer(Departamentos_Perfiles.Cod_Departamento) Then
                    ' When the department exists, its display, print and grouping settings
                    ' overwrite whatever the profile line held before.
                    Departamentos_Perfiles.Descripcion = DtDepart.CurrentRow.Descripcion
                    Departamentos_Perfiles.Color_Fondo = DtDepart.CurrentRow.Color_Fondo
                    Departamentos_Perfiles.Color_Letra = DtDepart.CurrentRow.Color_Letra
                    Departamentos_Perfiles.Desc_Grafico_Lin1 = DtDepart.CurrentRow.Desc_Grafico_Lin1
                    Departamentos_Perfiles.Desc_Grafico_Lin2 = DtDepart.CurrentRow.Desc_Grafico_Lin2
                    Departamentos_Perfiles.Desc_Grafico_Lin3 = DtDepart.CurrentRow.Desc_Grafico_Lin3
                    Departamentos_Perfiles.Descripcion_Abreviada = DtDepart.CurrentRow.Descripcion_Abreviada
                    Departamentos_Perfiles.Nivel_Impresion = DtDepart.CurrentRow.Nivel_Impresion
                    Departamentos_Perfiles.Ruta_Grafico = DtDepart.CurrentRow.Ruta_Grafico
                    Departamentos_Perfiles.Tipo_Agrupacion_General = DtDepart.CurrentRow.Tipo_Agrupacion_General
                    Departamentos_Perfiles.Con_Subdepartamentos = DtDepart.CurrentRow.Con_SubDepartamentos
                    Departamentos_Perfiles.Tamanyo_Plus = DtDepart.CurrentRow.Tamanyo_PLUs

                    If DtDepart.CurrentRow.Con_SubDepartamentos Then 'AÑADIMOS SUBDEPARTAMENTOS DEL DEPARTAMENTO INTRODUCIDO
                        ' New subdepartment lines take Linea values after the highest one in table
                        ' 3, counting deleted rows too. Posicion restarts at 1 for each department
                        ' entered.
                        Dim nLin As Decimal = 0
                        Dim nLinActual As Decimal = 0
                        Dim nPosicion As Decimal = 0
                        ' Rows marked deleted can be reached only through their Original version;
                        ' reading their current values throws. Including them keeps a new Linea
                        ' from repeating the number of a deleted row that has not yet been
                        ' removed.
                        For Each DtDepartAsociados_PA In Lin(3).Select("", "", DataViewRowState.Deleted)
                            nLinActual = DtDepartAsociados_PA("Linea", DataRowVersion.Original)
                            If nLinActual > nLin Then
                                nLin = nLinActual
                            End If
                        Next
                        For Each DtDepartAsociados_PA In Lin(3).Select
                            If DtDepartAsociados_PA.Linea > nLin Then
                                nLin = DtDepartAsociados_PA.Linea
                            End If
                        Next
                        nPosicion = 0
                        ' Each associated row of the department becomes one subdepartment line.
                        ' LineaDepar ties it to the department line's Linea, not to the department
                        ' code.
                        For Each DrtAsociado As CapaDatos.DsDepartamentos.DepartamentosAsociadosRow In DtDepart.Lin(1).Select
                            Dim NewPerfileAsociado As DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow = Lin(3).NewRow
                            NewPerfileAsociado.Perfil = Perfiles_Perfiles.Codigo
                            NewPerfileAsociado.LineaDepar = Departamentos_Perfiles.Linea
                            nLin += 1
                            NewPerfileAsociado.Linea = nLin
                            nPosicion += 1
                            NewPerfileAsociado.Posicion = nPosicion
                            NewPerfileAsociado.Departamento = DrtAsociado.Codigo
                            NewPerfileAsociado.SubDepartamento = DrtAsociado.SubDepartamento
                            NewPerfileAsociado.Descripcion = DrtAsociado.Descripcion
                            Lin(3).Rows.Add(NewPerfileAsociado)
                        Next
                    End If
                Else
                    ' A code that is not found clears every copied field, so no data from a
                    ' previously found department remains. Tamanyo_Plus is reset to 1, not 0.
                    Departamentos_Perfiles.Descripcion = ""
                    Departamentos_Perfiles.Color_Fondo = 0
                    Departamentos_Perfiles.Color_Letra = 0
                    Departamentos_Perfiles.Desc_Grafico_Lin1 = ""
                    Departamentos_Perfiles.Desc_Grafico_Lin2 = ""
                    Departamentos_Perfiles.Desc_Grafico_Lin3 = ""
                    Departamentos_Perfiles.Descripcion_Abreviada = ""
                    Departamentos_Perfiles.Nivel_Impresion = 0
                    Departamentos_Perfiles.Ruta_Grafico = ""
                    Departamentos_Perfiles.Tipo_Agrupacion_General = 0
                    Departamentos_Perfiles.Con_Subdepartamentos = False
                    Departamentos_Perfiles.Tamanyo_Plus = 1
                    MsgError = Traduc(7133) '"No existe ningún departamento con este código." 
                End If
            End If
            If c.ColumnName = "Nivel_Impresion" Then
                ' Any non-zero print level passes, including negative values.
                If Departamentos_Perfiles.Nivel_Impresion = 0 Then
                    MsgError = Traduc(7129) '"No puede asignar cero, si posee linea."
                End If
            End If
            If c.ColumnName = "Tipo_Agrupacion_General" Then
                ' Only 1, 2 and 3 pass; 0, a negative value or 4 sets the message.
                If Departamentos_Perfiles.Tipo_Agrupacion_General <= 0 Or Departamentos_Perfiles.Tipo_Agrupacion_General > 3 Then
                    MsgError = Traduc(7130) '"Los valores posibles son: 1,2,3."
                End If
            End If
            If c.ColumnName = "Ruta_Grafico" Then
                ' A blank or all-space path is accepted. The '@' test runs on the untrimmed text,
                ' so a value with a leading space, such as " @x", is rejected.
                If Departamentos_Perfiles.Ruta_Grafico.Trim <> "" Then
                    If Departamentos_Perfiles.Ruta_Grafico.StartsWith("@") = False Then
                        MsgError = Traduc(5813) '"El contenido del campo no es una ruta téonica, por tanto no es válido."
                    End If
                End If
            End If
        End If
        If NumLin = 2 Then
            If c.ColumnName = "Cod_Articulo" Then
                ' An article found with nDptoPerfil above 0 must belong to that department, be
                ' saleable at the POS and not be inactive; only then are its settings copied in.
                Dim DtArti As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
                If DtArti.Leer(Articulos_Perfil.Cod_Articulo) Then
                    ' When nDptoPerfil is 0, neither branch runs. An existing article is then
                    ' accepted with no message, and the line is not filled from it.
                    If nDptoPerfil > 0 And DtArti.Article.Cod_Depto_Venta = nDptoPerfil Then
                        If DtArti.Article.Es_Articulo_Vendible_TPV Then
                            If Not DtArti.Article.Articulo_Inactivo Then
                                Call ActuaArticuloPerfil(Articulos_Perfil, DtArti.Article)
                            Else
                                ' Each rejection clears only Descripcion; the line's other fields
                                ' keep their previous values.
                                Articulos_Perfil.Descripcion = ""
                                MsgError = Traduc(14890) '"El articulo indicado esta definido como inactivo, por tanto no es válido."
                            End If
                        Else
                            Articulos_Perfil.Descripcion = ""
                            MsgError = Traduc(8549) '"El articulo no es vendible para el TPV, por tanto no es válido."
                        End If
                    ElseIf nDptoPerfil > 0 Then
                        Articulos_Perfil.Descripcion = ""
                        MsgError = Traduc(8550) '"El articulo no pertence al departamento del perfil, por tanto no es válido."
                    End If
                Else
                    Articulos_Perfil.Descripcion = ""
                    MsgError = Traduc(3443) '"No existe ningun artículo con este código."
                End If
            End If
            If c.ColumnName = "Ruta_Grafico" Then
                ' This is the same '@' rule that department lines use, applied to the article
                ' line's own path.
                If Articulos_Perfil.Ruta_Grafico.Trim <> "" Then
                    If Articulos_Perfil.Ruta_Grafico.StartsWith("@") = False Then
                        MsgError = Traduc(5813) '"El contenido del campo no es una ruta téonica, por tanto no es válido."
                    End If
                End If
            End If
        End If
        If NumLin = 3 Then
            If c.ColumnName = "LineaDepar" Then
                ' The department code is copied from the department line whose Linea equals
                ' LineaDepar. If none matches, Departamento keeps its previous value.
                For Each DrtDepartLin As DsPerfilesArticulos.Departamentos_PerfilesRow In Lin(1).Select
                    If DrtDepartLin.Linea = DtDepartAsociados_PA.LineaDepar Then
                        DtDepartAsociados_PA.Departamento = DrtDepartLin.Cod_Departamento
                    End If
                Next
            End If
            If c.ColumnName = "SubDepartamento" Then
                Dim DtSubDepart As New DepartmentLookup(False, False)
                ' Departamento must already be set, for example through the LineaDepar check,
                ' because the tests below compare against it and use it as the parent.
                If DtSubDepart.Leer(DtDepartAsociados_PA.SubDepartamento) Then
                    DtDepartAsociados_PA.Descripcion = DtSubDepart.CurrentRow.Descripcion
                    ' The checks run in order, and each later one runs only while MsgError is
                    ' still empty. So a code equal to the department's own code reports only that
                    ' first error.
                    If DtDepartAsociados_PA.Departamento = DtDepartAsociados_PA.SubDepartamento Then
                        MsgError = Traduc(8551) '"No puede añadir un Subdepartamento, con el mismo código que el Departamento"
                    End If
                    If DtSubDepart.CurrentRow.Con_SubDepartamentos = True And MsgError = "" Then
                        MsgError = Traduc(8552) '"No puede añadir un Subdepartamento, si éste tiene subdepartamentos asociados."
                    End If
                    ' The subdepartment must appear among the parent department's associated rows.
                    ' Each row that does not match sets the message, and the first match clears it
                    ' and stops. For example, with parent rows 5 and 7 and subdepartment 7, row 5
                    ' sets the message and row 7 clears it.
                    If MsgError = "" Then
                        Dim DtDepartPadre As New DepartmentLookup(True, False)
                        ' The result of Leer is not checked. If the parent has no associated rows,
                        ' the loop does not run and the subdepartment is accepted.
                        DtDepartPadre.Leer(DtDepartAsociados_PA.Departamento)
                        For Each Dr As CapaDatos.DsDepartamentos.DepartamentosAsociadosRow In DtDepartPadre.Lin(1).Select
                            If Dr.SubDepartamento <> DtDepartAsociados_PA.SubDepartamento Then
                                MsgError = String.Format(Traduc(8553), DtDepartAsociados_PA.Departamento) '"No puede asociar el subdepartamento, si éste no esta asociado al departamento padre ({0}) como subdepartamento."
                            Else
                                MsgError = ""
                                Exit For
                            End If
                        Next
                    End If
                Else
                    ' A code that is not found clears the description, so the name of an earlier
                    ' valid subdepartment is not left on the line.
                    DtDepartAsociados_PA.Descripcion = ""
                    MsgError = Traduc(7133) '"No existe ningún subdepartamento con este código."
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites every listed setting of the profile line with the article's value, so no earlier
    ''' profile-specific value of these columns survives. It is used both by the Cod_Articulo check
    ''' and by CopiarDatosArticulo.
    ''' </summary>
    Private Sub ActuaArticuloPerfil(ByVal DrPerfil As DsPerfilesArticulos.Articulos_PerfilRow, ByVal DrArticulo As DsArticulos.ArticulosRow)
        ' Text fields are trimmed as they are copied, while numeric, flag and date fields are
        ' copied as they are.
        DrPerfil.Descripcion = DrArticulo.Descripcion.Trim
        DrPerfil.Cod_Depto_Venta = DrArticulo.Cod_Depto_Venta
        DrPerfil.Ruta_Grafico = DrArticulo.Ruta_Grafico.Trim
        DrPerfil.Descripcion_Abreviada = DrArticulo.Descripcion_Abreviada.Trim
        DrPerfil.Descripcion_Ticket = DrArticulo.Descripcion_Ticket.Trim
        DrPerfil.Descripcion_Display = DrArticulo.Descripcion_Display.Trim
        DrPerfil.Descripcion_Cocina = DrArticulo.Descripcion_Cocina.Trim
        DrPerfil.Descripcion_Graf_Lin_1 = DrArticulo.Descripcion_Graf_Lin_1.Trim
        DrPerfil.Descripcion_Graf_Lin_2 = DrArticulo.Descripcion_Graf_Lin_2.Trim
        DrPerfil.Descripcion_Graf_Lin_3 = DrArticulo.Descripcion_Graf_Lin_3.Trim
        DrPerfil.Color_Fondo = DrArticulo.Color_Fondo
        DrPerfil.Color_Letra = DrArticulo.Color_Letra
        DrPerfil.Cod_Iva_Venta = DrArticulo.Codigo_IVA_Venta
        DrPerfil.Impresoras_Aux = DrArticulo.Impresora_Aux
        DrPerfil.Vendible = DrArticulo.Es_Vendible
        DrPerfil.Descripcion_Libre = DrArticulo.Es_Descripcion_Libre
        DrPerfil.Confimacion_Precio = DrArticulo.Es_Confirmacion_Precio
        DrPerfil.Es_Peso = DrArticulo.Es_Peso
        DrPerfil.Comisionable = DrArticulo.Es_Comisionable
        DrPerfil.Articulo_Dos_Por_Uno = DrArticulo.Es_Articulo_Dos_Por_Uno
        DrPerfil.No_Imprimir_Ticket_Si_Valor_Cero = DrArticulo.Es_No_Imprimir_Ticket_Si_Cero
        DrPerfil.No_Avisar_Si_Precio_O_Unid_Cero = DrArticulo.Es_No_Avisar_Si_Precio_O_Uds_Cero
        DrPerfil.Avisar_Modif_Precio_Peso = DrArticulo.Es_Avisar_Modific_Precio_Peso
        ' The five price levels and their discounts map one to one by number, so PVP3 always comes
        ' from the article's PVP3.
        DrPerfil.PVP1 = DrArticulo.PVP1
        DrPerfil.PVP2 = DrArticulo.PVP2
        DrPerfil.PVP3 = DrArticulo.PVP3
        DrPerfil.PVP4 = DrArticulo.PVP4
        DrPerfil.PVP5 = DrArticulo.PVP5
        DrPerfil.Dto1 = DrArticulo.Dto1
        DrPerfil.Dto2 = DrArticulo.Dto2
        DrPerfil.Dto3 = DrArticulo.Dto3
        DrPerfil.Dto4 = DrArticulo.Dto4
        DrPerfil.Dto5 = DrArticulo.Dto5
        DrPerfil.AplicarDtosDelArticuloEn_Combinados = DrArticulo.AplicarDtosDelArticuloEn_Combinados
        DrPerfil.AplicarDtosDelArticuloEn_Proporciones = DrArticulo.AplicarDtosDelArticuloEn_Proporciones
        DrPerfil.Comision1 = DrArticulo.Por_Comision1
        DrPerfil.Comision2 = DrArticulo.Por_Comision2
        DrPerfil.Comision3 = DrArticulo.Por_Comision3
        DrPerfil.Comision4 = DrArticulo.Por_Comision4
        DrPerfil.Comision5 = DrArticulo.Por_Comision5
        ' The proportion 1 description comes first. The activation flags, discount quantities,
        ' descriptions, prices and PLUs that follow cover only proportions 2 to 9.
        DrPerfil.Descripcion_Proporcion_1 = DrArticulo.Descripcion_Proporcion_1
        DrPerfil.Activar_Proporcion_2 = DrArticulo.Es_Activar_Proporcion_2
        DrPerfil.Activar_Proporcion_3 = DrArticulo.Es_Activar_Proporcion_3
        DrPerfil.Activar_Proporcion_4 = DrArticulo.Es_Activar_Proporcion_4
        DrPerfil.Activar_Proporcion_5 = DrArticulo.Es_Activar_Proporcion_5
        DrPerfil.Activar_Proporcion_6 = DrArticulo.Es_Activar_Proporcion_6
        DrPerfil.Activar_Proporcion_7 = DrArticulo.Es_Activar_Proporcion_7
        DrPerfil.Activar_Proporcion_8 = DrArticulo.Es_Activar_Proporcion_8
        DrPerfil.Activar_Proporcion_9 = DrArticulo.Es_Activar_Proporcion_9
        DrPerfil.Cantidad_Descontar_Proporcion_2 = DrArticulo.Cantidad_Descontar_Proporcion_2
        DrPerfil.Cantidad_Descontar_Proporcion_3 = DrArticulo.Cantidad_Descontar_Proporcion_3
        DrPerfil.Cantidad_Descontar_Proporcion_4 = DrArticulo.Cantidad_Descontar_Proporcion_4
        DrPerfil.Cantidad_Descontar_Proporcion_5 = DrArticulo.Cantidad_Descontar_Proporcion_5
        DrPerfil.Cantidad_Descontar_Proporcion_6 = DrArticulo.Cantidad_Descontar_Proporcion_6
        DrPerfil.Cantidad_Descontar_Proporcion_7 = DrArticulo.Cantidad_Descontar_Proporcion_7
        DrPerfil.Cantidad_Descontar_Proporcion_8 = DrArticulo.Cantidad_Descontar_Proporcion_8
        DrPerfil.Cantidad_Descontar_Proporcion_9 = DrArticulo.Cantidad_Descontar_Proporcion_9
        DrPerfil.Descripcion_Proporcion_2 = DrArticulo.Descripcion_Proporcion_2
        DrPerfil.Descripcion_Proporcion_3 = DrArticulo.Descripcion_Proporcion_3
        DrPerfil.Descripcion_Proporcion_4 = DrArticulo.Descripcion_Proporcion_4
        DrPerfil.Descripcion_Proporcion_5 = DrArticulo.Descripcion_Proporcion_5
        DrPerfil.Descripcion_Proporcion_6 = DrArticulo.Descripcion_Proporcion_6
        DrPerfil.Descripcion_Proporcion_7 = DrArticulo.Descripcion_Proporcion_7
        DrPerfil.Descripcion_Proporcion_8 = DrArticulo.Descripcion_Proporcion_8
        DrPerfil.Descripcion_Proporcion_9 = DrArticulo.Descripcion_Proporcion_9
        DrPerfil.PVP1_Proporcion_2 = DrArticulo.PVP1_Proporcion_2
        DrPerfil.PVP1_Proporcion_3 = DrArticulo.PVP1_Proporcion_3
        DrPerfil.PVP1_Proporcion_4 = DrArticulo.PVP1_Proporcion_4
        DrPerfil.PVP1_Proporcion_5 = DrArticulo.PVP1_Proporcion_5
        DrPerfil.PVP1_Proporcion_6 = DrArticulo.PVP1_Proporcion_6
        DrPerfil.PVP1_Proporcion_7 = DrArticulo.PVP1_Proporcion_7
        DrPerfil.PVP1_Proporcion_8 = DrArticulo.PVP1_Proporcion_8
        DrPerfil.PVP1_Proporcion_9 = DrArticulo.PVP1_Proporcion_9
        DrPerfil.PVP2_Proporcion_2 = DrArticulo.PVP2_Proporcion_2
        DrPerfil.PVP2_Proporcion_3 = DrArticulo.PVP2_Proporcion_3
        DrPerfil.PVP2_Proporcion_4 = DrArticulo.PVP2_Proporcion_4
        DrPerfil.PVP2_Proporcion_5 = DrArticulo.PVP2_Proporcion_5
        DrPerfil.PVP2_Proporcion_6 = DrArticulo.PVP2_Proporcion_6
        DrPerfil.PVP2_Proporcion_7 = DrArticulo.PVP2_Proporcion_7
        DrPerfil.PVP2_Proporcion_8 = DrArticulo.PVP2_Proporcion_8
        DrPerfil.PVP2_Proporcion_9 = DrArticulo.PVP2_Proporcion_9
        DrPerfil.PVP3_Proporcion_2 = DrArticulo.PVP3_Proporcion_2
        DrPerfil.PVP3_Proporcion_3 = DrArticulo.PVP3_Proporcion_3
        DrPerfil.PVP3_Proporcion_4 = DrArticulo.PVP3_Proporcion_4
        DrPerfil.PVP3_Proporcion_5 = DrArticulo.PVP3_Proporcion_5
        DrPerfil.PVP3_Proporcion_6 = DrArticulo.PVP3_Proporcion_6
        DrPerfil.PVP3_Proporcion_7 = DrArticulo.PVP3_Proporcion_7
        DrPerfil.PVP3_Proporcion_8 = DrArticulo.PVP3_Proporcion_8
        DrPerfil.PVP3_Proporcion_9 = DrArticulo.PVP3_Proporcion_9
        DrPerfil.PVP4_Proporcion_2 = DrArticulo.PVP4_Proporcion_2
        DrPerfil.PVP4_Proporcion_3 = DrArticulo.PVP4_Proporcion_3
        DrPerfil.PVP4_Proporcion_4 = DrArticulo.PVP4_Proporcion_4
        DrPerfil.PVP4_Proporcion_5 = DrArticulo.PVP4_Proporcion_5
        DrPerfil.PVP4_Proporcion_6 = DrArticulo.PVP4_Proporcion_6
        DrPerfil.PVP4_Proporcion_7 = DrArticulo.PVP4_Proporcion_7
        DrPerfil.PVP4_Proporcion_8 = DrArticulo.PVP4_Proporcion_8
        DrPerfil.PVP4_Proporcion_9 = DrArticulo.PVP4_Proporcion_9
        DrPerfil.PVP5_Proporcion_2 = DrArticulo.PVP5_Proporcion_2
        DrPerfil.PVP5_Proporcion_3 = DrArticulo.PVP5_Proporcion_3
        DrPerfil.PVP5_Proporcion_4 = DrArticulo.PVP5_Proporcion_4
        DrPerfil.PVP5_Proporcion_5 = DrArticulo.PVP5_Proporcion_5
        DrPerfil.PVP5_Proporcion_6 = DrArticulo.PVP5_Proporcion_6
        DrPerfil.PVP5_Proporcion_7 = DrArticulo.PVP5_Proporcion_7
        DrPerfil.PVP5_Proporcion_8 = DrArticulo.PVP5_Proporcion_8
        DrPerfil.PVP5_Proporcion_9 = DrArticulo.PVP5_Proporcion_9
        DrPerfil.PLU_Descontar_Proporcion_2 = DrArticulo.PLU_Descontar_Proporcion_2
        DrPerfil.PLU_Descontar_Proporcion_3 = DrArticulo.PLU_Descontar_Proporcion_3
        DrPerfil.PLU_Descontar_Proporcion_4 = DrArticulo.PLU_Descontar_Proporcion_4
        DrPerfil.PLU_Descontar_Proporcion_5 = DrArticulo.PLU_Descontar_Proporcion_5
        DrPerfil.PLU_Descontar_Proporcion_6 = DrArticulo.PLU_Descontar_Proporcion_6
        DrPerfil.PLU_Descontar_Proporcion_7 = DrArticulo.PLU_Descontar_Proporcion_7
        DrPerfil.PLU_Descontar_Proporcion_8 = DrArticulo.PLU_Descontar_Proporcion_8
        DrPerfil.PLU_Descontar_Proporcion_9 = DrArticulo.PLU_Descontar_Proporcion_9
        ' Several columns take article fields with different names, such as
        ' Codigo_Perfil_Comentario here. Matching columns by name alone would miss these.
        DrPerfil.Cod_Perfil_Comentario = DrArticulo.Codigo_Perfil_Comentario
        DrPerfil.Activar_Coment_Auto = DrArticulo.ActivarComentAuto
        DrPerfil.Combinable = DrArticulo.Es_Combinable
        DrPerfil.Descripcion_Combinado = DrArticulo.Descripcion_Combinado
        DrPerfil.Precio_Base_Combinado_1 = DrArticulo.Precio_Base_Combinado_1
        DrPerfil.Precio_Base_Combinado_2 = DrArticulo.Precio_Base_Combinado_2
        DrPerfil.Precio_Base_Combinado_3 = DrArticulo.Precio_Base_Combinado_3
        DrPerfil.Precio_Base_Combinado_4 = DrArticulo.Precio_Base_Combinado_4
        DrPerfil.Precio_Base_Combinado_5 = DrArticulo.Precio_Base_Combinado_5
        DrPerfil.Precio_Aux_Combinado_1 = DrArticulo.Precio_Aux_Combinado_1
        DrPerfil.Precio_Aux_Combinado_2 = DrArticulo.Precio_Aux_Combinado_2
        DrPerfil.Precio_Aux_Combinado_3 = DrArticulo.Precio_Aux_Combinado_3
        DrPerfil.Precio_Aux_Combinado_4 = DrArticulo.Precio_Aux_Combinado_4
        DrPerfil.Precio_Aux_Combinado_5 = DrArticulo.Precio_Aux_Combinado_5
        DrPerfil.Activar_Siempre_Combinado = DrArticulo.Es_Activar_Siempre_Combinado
        DrPerfil.Obligatoriedad_Combinado = DrArticulo.Obligatoriedad_Combinado
        DrPerfil.Tipo_Asociacion_Combinado = DrArticulo.Tipo_Asociacion_Combinado
        DrPerfil.Depto_Asoc_Combinado = DrArticulo.Codigo_Depto_Asoc_Combinado
        DrPerfil.Maxipantalla_Asoc_Combinado = DrArticulo.Codigo_Maxipantalla_Asoc_Combinado
        DrPerfil.Articulo_Con_Puntos = DrArticulo.Es_Articulo_Con_Puntos
        DrPerfil.Puntos_Extras = DrArticulo.Puntos_Extra
        DrPerfil.Puntos_Por_Cada_X_Importe = DrArticulo.Puntos_Por_Cada_X_Importe
        DrPerfil.Puntos_Regalar_Y_Puntos = DrArticulo.Puntos_Regalar_Y_Puntos
        DrPerfil.Articulo_Regalo = DrArticulo.Es_Articulo_Regalo
        DrPerfil.Puntos_Necesarios_Art_Regalo = DrArticulo.Puntos_Necesarios_Articulo_Regalo
        DrPerfil.Precio_Modificable = DrArticulo.Precio_Modificable
        DrPerfil.SDO_Por_Cada_Unidad = DrArticulo.SDO_Por_Cada_Unidad
        DrPerfil.SDO_Aplicar_x_Unidades = DrArticulo.SDO_Aplicar_x_Unidades
        DrPerfil.SDO_Tipo_Aplicar = DrArticulo.SDO_Tipo_Aplicar
        DrPerfil.SDO_Depar_Aplicar = DrArticulo.SDO_Depar_Aplicar
        DrPerfil.SDO_Plu_Aplicar = DrArticulo.SDO_Plu_Aplicar
        DrPerfil.SDO_Tipo_Precio_Aplicar = DrArticulo.SDO_Tipo_Precio_Aplicar
        DrPerfil.SDO_Desc_Texto_Oferta = DrArticulo.SDO_Desc_Texto_Oferta
        DrPerfil.Activar_Coste_Manual_En_Ventas = DrArticulo.Activar_Coste_Manual_En_Ventas
        DrPerfil.Coste_Manual = DrArticulo.Coste_Manual
        ' The offer period and every offer type's parameters are copied together, so the line
        ' always carries the article's whole offer setup.
        DrPerfil.Fecha_Inicial_Oferta = DrArticulo.Fecha_Inicial_Oferta
        DrPerfil.Fecha_Final_Oferta = DrArticulo.Fecha_Final_Oferta
        DrPerfil.Tipo_Oferta_Activa = DrArticulo.Tipo_Oferta_Activa
        DrPerfil.Oferta1_Precio = DrArticulo.Oferta1_Precio
        DrPerfil.Oferta1_Dto = DrArticulo.Oferta1_Dto
        DrPerfil.Oferta2_Cada_x_Uds = DrArticulo.Oferta2_Cada_x_Uds
        DrPerfil.Oferta2_TipoPrecio_Primeras = DrArticulo.Oferta2_TipoPrecio_Primeras
        DrPerfil.Oferta2_x_Uds_Regalo = DrArticulo.Oferta2_x_Uds_Regalo
        DrPerfil.Oferta2_Plu_Regalo = DrArticulo.Oferta2_Plu_Regalo
        DrPerfil.Oferta2_Dep_Regalo = DrArticulo.Oferta2_Dep_Regalo
        DrPerfil.Oferta2_Descrip_Regalo = DrArticulo.Oferta2_Descrip_Regalo
        DrPerfil.Oferta3_Primeras_x_Uds = DrArticulo.Oferta3_Primeras_x_Uds
        DrPerfil.Oferta3_TipoPrecio_Primeras = DrArticulo.Oferta3_TipoPrecio_Primeras
        DrPerfil.Oferta3_Precio_Primeras = DrArticulo.Oferta3_Precio_Primeras
        DrPerfil.Oferta3_Siguientes_x_Uds = DrArticulo.Oferta3_Siguientes_x_Uds
        DrPerfil.Oferta3_Precio_Siguientes = DrArticulo.Oferta3_Precio_Siguientes
        DrPerfil.Oferta4_Cada_x_Uds = DrArticulo.Oferta4_Cada_x_Uds
        DrPerfil.Oferta4_Precio = DrArticulo.Oferta4_Precio
        DrPerfil.Oferta5_Desde_x_Uds_1 = DrArticulo.Oferta5_Desde_x_Uds_1
        DrPerfil.Oferta5_Hasta_x_Uds_1 = DrArticulo.Oferta5_Hasta_x_Uds_1
        DrPerfil.Oferta5_Precio_1 = DrArticulo.Oferta5_Precio_1
        DrPerfil.Oferta5_Descuento_1 = DrArticulo.Oferta5_Descuento_1
        DrPerfil.Oferta5_Desde_x_Uds_2 = DrArticulo.Oferta5_Desde_x_Uds_2
        DrPerfil.Oferta5_Hasta_x_Uds_2 = DrArticulo.Oferta5_Hasta_x_Uds_2
        DrPerfil.Oferta5_Precio_2 = DrArticulo.Oferta5_Precio_2
        DrPerfil.Oferta5_Descuento_2 = DrArticulo.Oferta5_Descuento_2
        DrPerfil.Oferta5_Desde_x_Uds_3 = DrArticulo.Oferta5_Desde_x_Uds_3
        DrPerfil.Oferta5_Hasta_x_Uds_3 = DrArticulo.Oferta5_Hasta_x_Uds_3
        DrPerfil.Oferta5_Precio_3 = DrArticulo.Oferta5_Precio_3
        DrPerfil.Oferta5_Descuento_3 = DrArticulo.Oferta5_Descuento_3
        DrPerfil.Oferta5_Desde_x_Uds_4 = DrArticulo.Oferta5_Desde_x_Uds_4
        DrPerfil.Oferta5_Hasta_x_Uds_4 = DrArticulo.Oferta5_Hasta_x_Uds_4
        DrPerfil.Oferta5_Precio_4 = DrArticulo.Oferta5_Precio_4
        DrPerfil.Oferta5_Descuento_4 = DrArticulo.Oferta5_Descuento_4
        DrPerfil.Prefijo_Texto_Oferta = DrArticulo.Prefijo_Texto_Oferta
        DrPerfil.Tara = DrArticulo.Tara
        DrPerfil.Precio_Rebajas_1 = DrArticulo.Precio_Rebajas_1
        DrPerfil.Precio_Rebajas_2 = DrArticulo.Precio_Rebajas_2
        DrPerfil.Precio_Rebajas_3 = DrArticulo.Precio_Rebajas_3
        DrPerfil.Dto_Rebajas_1 = DrArticulo.Dto_Rebajas_1
        DrPerfil.Dto_Rebajas_2 = DrArticulo.Dto_Rebajas_2
        DrPerfil.Dto_Rebajas_3 = DrArticulo.Dto_Rebajas_3
        DrPerfil.Articulo_ConRebajas = DrArticulo.Articulo_ConRebajas
        DrPerfil.Aplicar_Precio_PorTyc = DrArticulo.Aplicar_Precio_PorTyc
        ' Visibility is not read from the article; every line filled here is made visible at the
        ' POS.
        DrPerfil.Articulo_Visible_EnTpv = True
        DrPerfil.CodigoAsocSugerencias = DrArticulo.CodigoAsocSugerencias
        DrPerfil.NO_VenderComoInvitacion = DrArticulo.NO_VenderComoInvitacion
        DrPerfil.Producto_Servicio = DrArticulo.Producto_Servicio
        DrPerfil.RegimenIvaForzado = DrArticulo.RegimenIvaForzado
        ' Every call marks the line as modified, even when no value actually changed.
        DrPerfil.ArticuloModificado = True
    End Sub
    ''' <summary>
    ''' A terminal's temporary price of an article written into the profile's line for it: the
    ''' price types marked (pPrecio1 to pPrecio5) take pPrecio. A profile without the article is
    ''' left as it is.
    ''' </summary>
    Public Sub AplicarPrecioTemporal(ByVal pArticulo As Decimal, ByVal pPrecio As Decimal, ByVal pPrecio1 As Boolean, ByVal pPrecio2 As Boolean,
                                     ByVal pPrecio3 As Boolean, ByVal pPrecio4 As Boolean, ByVal pPrecio5 As Boolean)
        ' Every current line holding the code is updated, not only the first. Deleted rows are
        ' skipped because Select() returns current rows only.
        For Each fFila As DsPerfilesArticulos.Articulos_PerfilRow In Lin(2).Select()
            If fFila.Cod_Articulo <> pArticulo Then Continue For
            ' Each flag works on its own. For example, pPrecio2 and pPrecio4 set with pPrecio 3.5
            ' make PVP2 and PVP4 both 3.5 and leave the other levels alone. Unlike
            ' ActuaArticuloPerfil, this does not set ArticuloModificado.
            If pPrecio1 Then fFila.PVP1 = pPrecio
            If pPrecio2 Then fFila.PVP2 = pPrecio
            If pPrecio3 Then fFila.PVP3 = pPrecio
            If pPrecio4 Then fFila.PVP4 = pPrecio
            If pPrecio5 Then fFila.PVP5 = pPrecio
        Next
    End Sub

End Class
