' Builds the profile catalogue for an Android handheld as a ProtoBDAndroid message, and declares
' an abstract printer driver base. CreateProtoProfile fills one ProtoPerfil in a fixed order:
' suggestion departments, then profile departments with subdepartments and articles, comment
' groups, menu groups, supplement profiles, colour styles and room layouts. Each kind of item gets
' its Id from a running counter inside the message, while Codigo keeps the database code. The
' method reads _workGroup, so a work group must be assigned before it is called. PrinterDriverBase
' only declares the frame, write, dialog, reset and close operations a concrete driver must
' provide.
Imports System.IO

Partial Public Class TicketPrinter
    Inherits PeripheralDevice
    Implements Perifericos.IPrinterObserver

    Private ReadOnly _log As CapaUtil.ILog
    Public Const MaxDiscount As Decimal = 39.02D
    Private ReadOnly _paymentTotals As PaymentTotals
    Private ReadOnly _workGroups As CapaDatos.DsParametrosHandyTPV.GruposTrabajoDataTable
    Private ReadOnly _deviceId As Perifericos.IdenticadorDispositivo
    Private _transport As CommandTransport
    ''' <summary>
    ''' Current work group, whose CodGrupoTrabajo filters the suggestion profiles loaded in
    ''' CreateProtoProfile.
    ''' </summary>
    Private _workGroup As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow
    Private _lineIndex As Integer
    Private _started As Boolean
    Private _stopping As Boolean
    Private _paused As Boolean
    Private _currentLine As CapaDatos.DsComandas.Comandas_LineasRow
    Private _previousLine As CapaDatos.DsComandas.Comandas_LineasRow
    Private _unitList As CapaDatos.DsParametrosHandyTPV.ListaConUnidadesDataTable
    Private ReadOnly _unitLists As Dictionary(Of Decimal, CapaDatos.DsParametrosHandyTPV.ListaConUnidadesDataTable)
    Private _pendingLine As CapaDatos.DsComandas.Comandas_LineasRow
    Private _traceLog As CapaUtil.ILog
    Private ReadOnly _gateways As Dictionary(Of Decimal, IPaymentGateway)
    Private _retryCount As Integer
    Private _responsePending As Boolean
    Private _serializer As ProtoSerializerBase
    Private _conditions As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private _itemDetails As ItemDetails
    Private _cancelled As Boolean
    Private _buffer As MemoryStream
    Private Shared ReadOnly _syncLock As Object

    Public Function CreateProtoProfile() As Handys.ProtoBDAndroid
        ' One counter serves suggestion departments, profile departments and subdepartments, so
        ' their Ids run on from one section into the next.
        Dim departamentoId As Integer = 1
        Dim perfiles As ProfileRepository = PosTerminal.Profiles
        ' Article Ids are likewise shared by suggestion articles and profile articles, giving
        ' every ProtoArticulo in the message a distinct Id.
        Dim articuloId As Integer = 1
        Dim protoBD As New Handys.ProtoBDAndroid()
        ' The message carries a single profile, whose Id is the terminal's ProfileCode converted
        ' to Integer.
        Dim perfil As New Handys.ProtoBDAndroid.ProtoPerfil() With {.Id = CInt(PosTerminal.ProfileCode)}
        protoBD.Perfiles.Add(perfil)

        Dim dsSugerencias As New CapaDatos.DsSugerencias()
        Dim adaptador As New CapaUtil.zTableAdapter()
        ' The {0:0} format writes each number with no decimals, so only the configuration rows for
        ' this terminal number and work group are selected.
        Dim filtro As String = String.Format("Config_Android_Sugerencias.Terminal ={0:0} AND Config_Android_Sugerencias.CodGrupoTrabajo ={1:0}", PosTerminal.TerminalNumber, _workGroup.CodGrupoTrabajo)
        ' The join to Sugerencias keeps only the suggestion profiles configured for this terminal
        ' and group.
        adaptador.Fill(dsSugerencias.Sugerencias, "Sugerencias.*", "Config_Android_Sugerencias " & vbCrLf & "                                                INNER JOIN Sugerencias ON " & vbCrLf & "                                                Config_Android_Sugerencias.CodPerfilSugerencias = Sugerencias.Codigo", filtro, "", False, True, "")
        ' The same filter loads the article lines of those suggestion profiles, which are matched
        ' to each header below by Codigo.
        adaptador.Fill(dsSugerencias.Sugerencias_Articulos, " Sugerencias_Articulos.*", "Config_Android_Sugerencias INNER JOIN Sugerencias_Articulos ON " & vbCrLf & "                                            Config_Android_Sugerencias.CodPerfilSugerencias = Sugerencias_Articulos.Codigo", filtro, "", False, True, "")

        For Each sugerencia As CapaDatos.DsSugerencias.SugerenciasRow In dsSugerencias.Sugerencias.Select()
            ' Codigo is the Id plus 1000. For example, Id 2 gives Codigo 1002.
            Dim departamentoSugerencias As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoDepartamento() With {.Id = departamentoId, .Codigo = 1000 + departamentoId, .Descripcion = sugerencia.Descripcion, .IdSuperDepartamento = 0, .HaySubDepartamentos = False}
            For Each sugerenciaArticulo As CapaDatos.DsSugerencias.Sugerencias_ArticulosRow In dsSugerencias.Sugerencias_Articulos.Select(String.Format("Codigo = {0:0}", sugerencia.Codigo))
                ' Suggested articles that GetArticle cannot resolve are skipped and use up no
                ' article Id.
                Dim articulo As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = perfiles.GetArticle(sugerenciaArticulo.Articulo)
                If articulo IsNot Nothing Then
                    departamentoSugerencias.Articulos.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoArticulo() With {.Id = articuloId, .Codigo = CLng(sugerenciaArticulo.Articulo), .Descripcion = articulo.Descripcion, .IdDepartamento = departamentoSugerencias.Id})
                    articuloId += 1
                End If
            Next
            ' An empty suggestion department is dropped without advancing departamentoId, so the
            ' next department reuses its Id.
            If departamentoSugerencias.Articulos.Count > 0 Then
                departamentoId += 1
                perfil.Departamentos.Add(departamentoSugerencias)
            End If
        Next

        ' The profile's departments are read in Posicion order, and that order sets the Ids
        ' assigned below.
        Dim departamentosPerfil As CapaDatos.DsPerfilesTpv.Departamentos_PerfilesRow() = perfiles.GetDepartments(PosTerminal.ProfileCode, "", "Posicion")
        For Each departamentoPerfil As CapaDatos.DsPerfilesTpv.Departamentos_PerfilesRow In departamentosPerfil
            Dim departamento As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoDepartamento() With {.Id = departamentoId, .Codigo = CInt(departamentoPerfil.Cod_Departamento), .Descripcion = departamentoPerfil.Descripcion, .IdSuperDepartamento = 0, .HaySubDepartamentos = departamentoPerfil.Con_Subdepartamentos}
            ' The Id is consumed here even if the department is later dropped for having no
            ' articles, so department Ids can have gaps.
            departamentoId += 1
            If departamentoPerfil.Con_Subdepartamentos Then
                Dim subdepartamentosPerfil As CapaDatos.DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilRow() = perfiles.GetSubdepartments(departamentoPerfil.Cod_Departamento, PosTerminal.ProfileCode, "Posicion")
                For Each subdepartamentoPerfil As CapaDatos.DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilRow In subdepartamentosPerfil
                    ' IdSuperDepartamento links the subdepartment to its parent's message Id, not
                    ' to the parent's database code.
                    Dim subdepartamento As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoDepartamento() With {.Id = departamentoId, .Codigo = CInt(subdepartamentoPerfil.SubDepartamento), .Descripcion = subdepartamentoPerfil.Descripcion, .IdSuperDepartamento = departamento.Id, .HaySubDepartamentos = False}
                    departamentoId += 1
                    Dim articulosSubdepartamento As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow() = perfiles.GetDepartmentArticles(subdepartamentoPerfil.SubDepartamento, PosTerminal.ProfileCode, "")
                    For Each articuloPerfil As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow In articulosSubdepartamento
                        subdepartamento.Articulos.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoArticulo() With {.Id = articuloId, .Codigo = CLng(articuloPerfil.Cod_Articulo), .Descripcion = articuloPerfil.Descripcion, .IdDepartamento = subdepartamento.Id})
                        articuloId += 1
                    Next
                    ' A subdepartment is sent only when it has articles. Its parent is appended
                    ' after the first such subdepartment, and the Contains check keeps the parent
                    ' from being added twice. A parent whose subdepartments are all empty is never
                    ' sent.
                    If subdepartamento.Articulos.Count > 0 Then
                        perfil.Departamentos.Add(subdepartamento)
                        If Not perfil.Departamentos.Contains(departamento) Then
                            perfil.Departamentos.Add(departamento)
                        End If
                    End If
                Next
            Else
                ' A department without subdepartments carries its own articles directly.
                Dim articulosDepartamento As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow() = perfiles.GetDepartmentArticles(departamentoPerfil.Cod_Departamento, PosTerminal.ProfileCode, "")
                For Each articuloPerfil As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow In articulosDepartamento
                    departamento.Articulos.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoArticulo() With {.Id = articuloId, .Codigo = CLng(articuloPerfil.Cod_Articulo), .Descripcion = articuloPerfil.Descripcion, .IdDepartamento = departamento.Id})
                    articuloId += 1
                Next
                If departamento.Articulos.Count > 0 Then
                    perfil.Departamentos.Add(departamento)
                End If
            End If
        Next

        ' All comment rows are loaded once and filtered per group below.
        Dim comentarios As CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilDataTable = PosTerminal.Profiles.GetComments(False)
        Dim grupoComentarioId As Integer = 1
        Dim comentarioId As Integer = 1
        ' The empty filter keeps every row GetCommentGroups returned, sorted by Perfil and then
        ' Posicion. Each group keeps the Perfil of its own row.
        For Each grupoPerfil As CapaDatos.DsPerfilesComentariosTpv.Tpv_GruposComentariosPerfilRow In PosTerminal.Profiles.GetCommentGroups().Select("", "Perfil,Posicion")
            Dim grupoComentarios As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoGrupoDeComentario() With {.Id = grupoComentarioId, .Perfil = CInt(grupoPerfil.Perfil), .Descripcion = grupoPerfil.Descripcion}
            ' The group Id is consumed before the group is known to have comments, so dropped
            ' empty groups leave gaps.
            grupoComentarioId += 1
            Dim comentariosGrupo As CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilRow() = DirectCast(comentarios.Select(String.Format("Perfil = '{0}' AND Grupo = '{1}'", grupoPerfil.Perfil, grupoPerfil.Codigo), "Posicion"), CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilRow())
            For Each comentario As CapaDatos.DsPerfilesComentariosTpv.Tpv_ComentariosPerfilRow In comentariosGrupo
                grupoComentarios.Comentarios.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoComentario() With {.Id = comentarioId, .Codigo = CInt(comentario.Codigo), .Descripcion = comentario.Descripcion, .Grupo = grupoComentarios.Id})
                comentarioId += 1
            Next
            If grupoComentarios.Comentarios.Count > 0 Then
                perfil.GruposDeComentarios.Add(grupoComentarios)
            End If
        Next

        Dim menusPerfil As New MenuProfileLoader(PosTerminal.ProfileCode)
        ' Load must run before Menus and MenuDishes are read.
        menusPerfil.Load()
        Dim platosMenu As CapaDatos.DsParametrosHandyTPV.PlatosMenuDelPerfilDataTable = menusPerfil.MenuDishes
        Dim grupoMenuId As Integer = 1
        Dim articuloMenuId As Integer = 1
        For Each menuRow As CapaDatos.DsParametrosHandyTPV.MenusDePerfilRow In menusPerfil.Menus.Select("", "Codigo")
            ' Each menu row holds up to nine groups in the paired columns CodGrupoN and
            ' DescripcionN. For example, indiceGrupo 3 reads CodGrupo3 and Descripcion3.
            For indiceGrupo As Integer = 1 To 9
                ' Group slots with no dishes are skipped and take no Id.
                If menusPerfil.GroupHasDishes(CDec(menuRow("CodGrupo" & indiceGrupo.ToString()))) Then
                    ' Codigo is the menu's code, so all groups of one menu share it and differ
                    ' only by Id.
                    Dim grupoMenu As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoGrupoDeMenu() With {.Id = grupoMenuId, .Codigo = CInt(menuRow.Codigo), .Descripcion = menuRow("Descripcion" & indiceGrupo.ToString()).ToString()}
                    grupoMenuId += 1
                    ' Dishes are matched on menu code and group index and kept in Linea order.
                    Dim platosGrupo As CapaDatos.DsParametrosHandyTPV.PlatosMenuDelPerfilRow() = DirectCast(platosMenu.Select(String.Format("Codigo = '{0}' AND IndexGrupo = '{1}'", menuRow.Codigo, indiceGrupo), "Linea ASC"), CapaDatos.DsParametrosHandyTPV.PlatosMenuDelPerfilRow())
                    For Each plato As CapaDatos.DsParametrosHandyTPV.PlatosMenuDelPerfilRow In platosGrupo
                        grupoMenu.ArticulosMenus.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoMenuArticulo() With {.Id = articuloMenuId, .Codigo = CLng(plato.CodPLU), .Descripcion = plato.Descripcion, .Grupo = grupoMenu.Id})
                        articuloMenuId += 1
                    Next
                    ' The group is added whenever GroupHasDishes was true, even if this Select
                    ' returned no rows.
                    perfil.GruposDeMenus.Add(grupoMenu)
                End If
            Next
        Next

        Dim adaptadorCabeceras As New CapaUtil.zTableAdapter()
        Dim adaptadorLineas As New CapaUtil.zTableAdapter()
        Dim dsSuplementos As New CapaDatos.DsPerfil_Suplementos()
        ' Every supplement header is loaded without a filter, so the set does not depend on the
        ' current profile.
        adaptadorCabeceras.Fill(dsSuplementos.Perfil_Suplementos_Cabecera, "*", "Perfil_Suplementos_Cabecera", "", "", False, True, "")
        Dim suplementosArticulos As New CapaDatos.DsParametrosHandyTPV.PefilSuplementosArticulosDataTable()
        Dim campos As String = "Perfil_Suplementos_Lineas.Codigo, Perfil_Suplementos_Lineas.Linea, Perfil_Suplementos_Lineas.Cod_Articulo, Tpv_Articulos.Descripcion"
        ' The inner join with Tpv_Articulos supplies each line's description. Lines whose article
        ' is not in Tpv_Articulos are not returned.
        adaptadorLineas.Fill(suplementosArticulos, campos, "Perfil_Suplementos_Lineas INNER JOIN Tpv_Articulos ON Perfil_Suplementos_Lineas.Cod_Articulo = Tpv_Articulos.Codigo", "", "", False, True, "")
        Dim suplementoId As Integer = 1
        For Each cabecera As CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_CabeceraRow In dsSuplementos.Perfil_Suplementos_Cabecera.Select()
            ' Here the Id is the header's database code, not a counter, and it is what each
            ' supplement line's Perfil refers to.
            Dim perfilSuplemento As New Handys.ProtoBDAndroid.ProtoPerfil.ProtoPerfildeSuplemento() With {.Id = CInt(cabecera.Codigo), .Descripcion = cabecera.Descripcion}
            ' Lines of this header are taken in Linea order.
            For Each lineaSuplemento As CapaDatos.DsParametrosHandyTPV.PefilSuplementosArticulosRow In suplementosArticulos.Select(String.Format("Codigo = {0:0}", cabecera.Codigo), "Linea")
                perfilSuplemento.Suplementos.Add(New Handys.ProtoBDAndroid.ProtoPerfil.ProtoSuplementoArticulo() With {.Id = suplementoId, .Codigo = CLng(lineaSuplemento.Cod_Articulo), .Descripcion = lineaSuplemento.Descripcion, .Perfil = perfilSuplemento.Id})
                suplementoId += 1
            Next
            ' Headers without lines are left out of the message.
            If perfilSuplemento.Suplementos.Count > 0 Then
                perfil.PerfilesDeSuplementos.Add(perfilSuplemento)
            End If
        Next

        Dim dsColores As New CapaDatos.DsConfigAndroidPerfilesColores()
        ' Both colour tables are loaded in full, and ProtoEstilos builds the style set from the
        ' headers and their lines.
        Call New CapaUtil.zTableAdapter().Fill(dsColores.Android_Perfiles_Colores, "*", "Android_Perfiles_Colores", "", "", False, True, "")
        Call New CapaUtil.zTableAdapter().Fill(dsColores.Android_Perfiles_Colores_Lineas, "*", "Android_Perfiles_Colores_Lineas", "", "", False, True, "")
        Dim estilos As New Handys.ProtoBDAndroid.ProtoEstilos(dsColores.Android_Perfiles_Colores, dsColores.Android_Perfiles_Colores_Lineas)
        protoBD.Estilos = estilos

        ' Room layouts for the terminal's room layout profile are appended last, after the profile
        ' content is complete.
        Dim disenyosSalon As List(Of LantaZa.ProtoDisenyoSalon) = BuildRoomLayouts(PosTerminal.RoomLayoutProfile)
        protoBD.DisenyosSalon.AddRange(disenyosSalon)
        Return protoBD
    End Function

End Class

''' <summary>
''' Concrete printer drivers derive from this base and implement each MustOverride member.
''' </summary>
Public MustInherit Class PrinterDriverBase

    Protected Shared ReadOnly _encoding As System.Text.Encoding

    Public MustOverride Function BuildFrame() As CommandTransport.CommandFrame

    Public MustOverride Sub WriteData(value As Byte, stream As MemoryStream)

    Protected MustOverride Function ReadTitle() As String

    ''' <summary>
    ''' defaultAccept is passed to the implementing driver, which returns the user's answer as a
    ''' DialogChoice.
    ''' </summary>
    Protected MustOverride Function AskConfirmation(defaultAccept As Boolean) As DialogChoice

    Protected MustOverride Sub ResetState()

    Public MustOverride Sub CloseDevice()

    Public Class DialogChoice
        Public ReadOnly Accepted As Boolean
        Private _result As DialogResult
        Private _text As String
    End Class

End Class
