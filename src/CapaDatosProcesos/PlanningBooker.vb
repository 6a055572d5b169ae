' Applies a web link request that moves, resizes or edits one appointment on a planning day,
' together with its article lines, while holding the day's edit lock. CheckLockMessage takes the
' lock and loads the planning and the day's DsPlanning. It converts the request's grid cells to
' schedule coordinates, checks that the original appointment is still there and that no other
' appointment takes the target slot, then updates the row and rewrites its articles. Saves go
' through zSession.DatosTrans in a fixed order: article deletions, the appointment row, then the
' new article rows. Every exit after the lock is taken passes through zDescibrarLlave, and a
' failed release replaces the result with its own message.
Imports VellaLio.Taxes.SharedBdpNet
Imports System.Data
Imports CapaDatos
Imports CapaUtil
Imports LantaZa
Imports LantaZa.WebLink_Enums
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Partial Public Class PlanningBooker
    ''' <summary>
    ''' Saves DataTables through DatosTrans; the code treats an ErrorCode of 0 as a successful save
    ''' and any other value as a failure.
    ''' </summary>
    Private zSession As SessionContext
    ''' <summary>
    ''' Turns the request's employee email into an employee result in CheckLockMessage.
    ''' </summary>
    Private zDocumentPrinter As DocumentPrinter
    Private zReceiptComposer As ReceiptComposer

#Region "Planning Cita"

    ''' <summary>
    ''' Returns a ModifyPlanningElementCommand built from one of three things: a message string for
    ''' a lock, release or exception error; a ModifyPlanningElementStep telling the client what
    ''' happened (ReloadDocument, ElementChanged, UpdateFailed, ArticlesUpdateFailed); or True when
    ''' every save succeeded and the lock was released.
    ''' </summary>
    Public Function CheckLockMessage(ByVal plngCodPlanning As Decimal, ByVal pdtFecha As DateTime, ByVal pwcService As WebLink_ComandosEncriptados_InOut.ModifyPlanningElement_Weblink) As ModifyPlanningElementCommand
        ' Created outside the Try so the Catch can release the same lock object.
        Dim zLock As New zBloqueoWCF
        Try
            ' Nothing has been read or changed yet, so a refused lock returns its message without
            ' any release.
            Dim lRet As String = zCibrarLlave(zLock, plngCodPlanning, pdtFecha)
            If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

            Dim lPlanning As New CapaUtil.TableLayoutPlanning
            Dim lDts As New DsPlanning
            Dim obj As New AppointmentPlanner(lPlanning, lDts)
            ' obj was built over lPlanning and lDts, so these two loads are what the cell
            ' conversion and every Select below work on.
            obj.Cargar(plngCodPlanning)
            obj.Cargar(pdtFecha)

            Dim lCoord, lCoordFin As ValueTuple(Of Integer, Integer)
            ' CeldaADatos gives a pair whose Item1 is used below as the LinServicioEmpleado column
            ' and Item2 as the LinHorario line. The end comes from the row after FinalRow, which
            ' makes it exclusive: rows 3 to 5 take their end from row 6, as the lineaInicio up to
            ' lineaFin test of zFindLocked_Planning_Cita expects.
            lCoord = lPlanning.CeldaADatos(pwcService.Column, pwcService.InitialRow)
            lCoordFin = lPlanning.CeldaADatos(pwcService.Column, pwcService.FinalRow + 1)

            Dim lCoordNew, lCoordFinNew As ValueTuple(Of Integer, Integer)
            lCoordNew = lPlanning.CeldaADatos(pwcService.NewColumn, pwcService.NewInitialRow)
            lCoordFinNew = lPlanning.CeldaADatos(pwcService.NewColumn, pwcService.NewFinalRow + 1)

            ' Exact match on the old slot: date, planning, start line, end line and column must
            ' all equal the coordinates the client reports.
            Dim lWhereServicioEmpleado As String = $"{lDts.Planning_Cita.FechaColumn.ColumnName} = {CapaUtil.zSQL.FechaMem(pdtFecha)} AND {lDts.Planning_Cita.CodPlanningColumn.ColumnName} = {plngCodPlanning} AND {lDts.Planning_Cita.LinHorarioColumn.ColumnName} = {lCoord.Item2} AND {lDts.Planning_Cita.LinHorarioFinColumn.ColumnName} = {lCoordFin.Item2} AND {lDts.Planning_Cita.LinServicioEmpleadoColumn.ColumnName} = {lCoord.Item1}"
            Dim lRows As DataRow() = lDts.Planning_Cita.Select(lWhereServicioEmpleado)
            ' The appointment the client shows no longer sits in that slot, so the client is told
            ' to reload instead of editing a stale element.
            If lRows Is Nothing OrElse lRows.Count < 1 Then

                'Forzamos a recargar 
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ReloadDocument)
            End If


            ' Every appointment of the day in the target column; the overlap search is done in
            ' code, not in this filter.
            Dim lWhereServicioEmpleadoNew As String = $"{lDts.Planning_Cita.FechaColumn.ColumnName} = {zSQL.FechaMem(pdtFecha)} AND {lDts.Planning_Cita.CodPlanningColumn.ColumnName} = {plngCodPlanning} AND {lDts.Planning_Cita.LinServicioEmpleadoColumn.ColumnName} = {lCoordNew.Item1}"
            Dim lRowsServiciosEmpleadoNew As DsPlanning.Planning_CitaRow() = CType(lDts.Planning_Cita.Select(lWhereServicioEmpleadoNew), DsPlanning.Planning_CitaRow())
            Dim lRowServicioEmpleadoNew As DsPlanning.Planning_CitaRow = zFindLocked_Planning_Cita(lRowsServiciosEmpleadoNew, lCoordNew.Item1, lCoordNew.Item2, lCoordFinNew.Item2)
            ' An overlap with the appointment's own current slot is not a conflict, so the
            ' appointment can be shifted within its own span.
            Dim esMismoServicio As Boolean = (lRowServicioEmpleadoNew IsNot Nothing AndAlso lRowServicioEmpleadoNew.LinHorario = lCoord.Item2 AndAlso lRowServicioEmpleadoNew.LinServicioEmpleado = lCoord.Item1 AndAlso lRowServicioEmpleadoNew.LinHorarioFin = lCoordFin.Item2 AndAlso lRowServicioEmpleadoNew.LinServicioEmpleadoFin = lCoordFin.Item1)

            If lRowServicioEmpleadoNew IsNot Nothing AndAlso Not esMismoServicio Then
                'Forzamos a recargar 
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ElementChanged)
            End If
            ' The first exact match is the row that gets edited.
            Dim lRowServicioEmpleadoActual As DsPlanning.Planning_CitaRow = CType(lRows(0), DsPlanning.Planning_CitaRow)

            If lRowServicioEmpleadoActual Is Nothing Then
                'Forzamos a recargar 
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ReloadDocument)
            End If

            Dim lintEmployee As Integer
            ' The employee is changed only when the email resolves with status EmployeeQueryKindZero. Otherwise
            ' lintEmployee stays 0 and the current CodEmpleado is kept.
            Dim lEmployeeRoot As EmployeeQuery = zDocumentPrinter.ObtenerEmpleadoPorEmail(pwcService.EmployeeEmail)
            lintEmployee = 0
            If lEmployeeRoot.GetStatus() = EmployeeQuery.EmployeeQueryKind.EmployeeQueryKindZero Then
                lintEmployee = lEmployeeRoot.GetData().Id
            End If

            ' Constraint checks are off while the coordinate columns are reassigned one by one.
            ' Switching them back on validates the whole DataSet and throws on a violation, which
            ' the Catch turns into a message.
            lDts.EnforceConstraints = False
            'Actualizamos el registro
            With lRowServicioEmpleadoActual
                .Descripcion = pwcService.Text
                .LinHorario = lCoordNew.Item2
                .LinHorarioFin = lCoordFinNew.Item2
                .LinServicioEmpleado = lCoordNew.Item1
                .LinServicioEmpleadoFin = lCoordFinNew.Item1
                .CodCliente = pwcService.CustemorCode
                ' A missing customer name is stored as an empty string.
                .NombreCliente = If(pwcService.CustmoerName, "")
                If lintEmployee > 0 Then .CodEmpleado = lintEmployee
            End With
            lDts.EnforceConstraints = True
            'Borramos los articulos que pueda haber en la linea anterior
            Dim nec As Boolean = lCoord.Item2 <> lCoordNew.Item2 OrElse lCoordFin.Item2 <> lCoordFinNew.Item2 OrElse lCoord.Item1 <> lCoordNew.Item1 OrElse (lCoordFin.Item1 <> lCoordNew.Item1)

            ' Articles belong to the appointment by date, planning, old start line and old column;
            ' their end line is not part of the filter.
            Dim lWhere As String = $"{lDts.Planning_Cita_Articulo.FechaColumn.ColumnName} = {CapaUtil.zSQL.FechaMem(pdtFecha)} AND {lDts.Planning_Cita_Articulo.CodPlanningColumn.ColumnName} = {plngCodPlanning} AND {lDts.Planning_Cita_Articulo.LinHorarioColumn.ColumnName} = {lCoord.Item2} AND {lDts.Planning_Cita_Articulo.LinServicioEmpleadoColumn.ColumnName} = {lCoord.Item1}"

            Dim lArticleRows As DataRow()

            Dim lListArticlesMoved As New List(Of DsPlanning.Planning_Cita_ArticuloRow)
            ' Moved appointment: each old article is copied to a detached row at the new
            ' coordinates and the old row is marked deleted, so the save below writes only the
            ' deletions. On success control jumps to L0, which skips adding the request's article
            ' lines; the copies in lListArticlesMoved are attached later.
            If nec Then
                lArticleRows = lDts.Planning_Cita_Articulo.Select(lWhere)
                For count As Integer = 0 To lArticleRows.Length - 1
                    Dim lArtOld As DsPlanning.Planning_Cita_ArticuloRow = CType(lArticleRows(count), DsPlanning.Planning_Cita_ArticuloRow)
                    Dim lArtNew As DsPlanning.Planning_Cita_ArticuloRow = lDts.Planning_Cita_Articulo.NewPlanning_Cita_ArticuloRow

                    For countField As Integer = 0 To lArtOld.ItemArray.Length - 1
                        lArtNew.ItemArray(countField) = lArtOld.ItemArray(countField)
                    Next

                    lArtNew.CodPlanning = lArtOld.CodPlanning
                    lArtNew.Fecha = lArtOld.Fecha
                    lArtNew.Linea = lArtOld.Linea
                    lArtNew.LinHorario = lCoordNew.Item2
                    lArtNew.LinServicioEmpleado = lCoordNew.Item1
                    lArtNew.CodArticulo = lArtOld.CodArticulo
                    lArtNew.Unidades = lArtOld.Unidades
                    lArtNew.Descripcion = lArtOld.Descripcion
                    lArtOld.Delete()
                    lListArticlesMoved.Add(lArtNew)
                Next
                If Me.zSession.DatosTrans(lDts.Planning_Cita_Articulo).ErrorCode = 0 Then GoTo L0

                'Forzamos a recargar 
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ArticlesUpdateFailed)
            Else
                ' Same slot: the existing articles are deleted and saved so the request's list can
                ' replace them.
                lArticleRows = lDts.Planning_Cita_Articulo.Select(lWhere)
                For count As Integer = 0 To lArticleRows.Length - 1
                    Dim lArtOld As DsPlanning.Planning_Cita_ArticuloRow = CType(lArticleRows(count), DsPlanning.Planning_Cita_ArticuloRow)
                    lArtOld.Delete()
                Next
                If Me.zSession.DatosTrans(lDts.Planning_Cita_Articulo).ErrorCode <> 0 Then
                    'Forzamos a recargar 
                    lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                    If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                    Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ArticlesUpdateFailed)
                End If
            End If


            'Añadimos los articulos
            For Each lArtPW As WebLink_ComandosEncriptados_InOut.PlanningElement_ArticleOrderLine In pwcService.Articles
                ' Each incoming article becomes a detached row at the new coordinates; Linea is
                ' its position in pwcService.Articles, starting at 0.
                Dim lArtNew As DsPlanning.Planning_Cita_ArticuloRow = lDts.Planning_Cita_Articulo.NewPlanning_Cita_ArticuloRow
                lArtNew.CodPlanning = plngCodPlanning
                lArtNew.Fecha = pdtFecha
                lArtNew.Linea = pwcService.Articles.IndexOf(lArtPW)
                lArtNew.LinHorario = lCoordNew.Item2
                lArtNew.LinServicioEmpleado = lCoordNew.Item1
                lArtNew.CodArticulo = lArtPW.ArtCode
                lArtNew.Unidades = lArtPW.Units
                lArtNew.Descripcion = lArtPW.ArtDesciption
                lListArticlesMoved.Add(lArtNew)
            Next
' The appointment row is saved before any new article row is attached to the table.
L0:
            If Me.zSession.DatosTrans(lDts.Planning_Cita).ErrorCode <> 0 Then
                'Forzamos a recargar 
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.UpdateFailed)
            End If

            ' The detached rows are attached only now, so this second save of the article table
            ' inserts them.
            For Each lArt As DsPlanning.Planning_Cita_ArticuloRow In lListArticlesMoved
                lDts.Planning_Cita_Articulo.AddPlanning_Cita_ArticuloRow(lArt)
            Next

            If Me.zSession.DatosTrans(lDts.Planning_Cita_Articulo).ErrorCode <> 0 Then
                lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
                If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

                Return New ModifyPlanningElementCommand(ModifyPlanningElementStep.ArticlesUpdateFailed)
            End If

            ' Even after every save succeeded, a failed release returns its message instead of
            ' True.
            lRet = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
            If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)

            Return New ModifyPlanningElementCommand(True)
        Catch Exc As Exception
            ' The lock is released before reporting, and a release failure takes precedence over
            ' the exception's message.
            Dim lRet As String = zDescibrarLlave(zLock, plngCodPlanning, pdtFecha)
            If Not String.IsNullOrEmpty(lRet) Then Return New ModifyPlanningElementCommand(lRet)
            Return New ModifyPlanningElementCommand(Exc.Message)
        End Try
    End Function

#End Region


#Region "Bloqueo del día"

    ''' <summary>
    ''' Takes the edit lock of a planning's day (the record lock of Planning_Cita for the planning
    ''' code and date); "" when taken, else why not.
    ''' </summary>
    Private Function zCibrarLlave(ByVal zLock As zBloqueoWCF, ByVal plngCodPlanning As Decimal, ByVal pdtFecha As DateTime) As String
        Try
            ' Only the date part of pdtFecha goes into the lock key, so any time on the same day
            ' maps to the same lock.
            If zLock.Bloquear(zClsBloqueo.CadenaBloquearEdicion("Planning_Cita", New Object() {plngCodPlanning, pdtFecha.Date})) Then Return ""
            ' A False from Bloquear gives a translated text instead of "".
            Return Traducs.Traducs.Traduc(7838)
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Releases the day's lock when it is held; "" when released (or not held), else why not.
    ''' </summary>
    Private Function zDescibrarLlave(ByVal zLock As zBloqueoWCF, ByVal plngCodPlanning As Decimal, ByVal pdtFecha As DateTime) As String
        Try
            ' Returns "" when no lock is held, so every exit path can call it whether or not the
            ' lock was taken.
            If zLock Is Nothing OrElse Not zLock.BloqueoActivo Then Return ""
            If zLock.Desbloquear() Then Return ""
            Return String.Format("No se ha podido liberar el planning {0} del {1:d}.", plngCodPlanning, pdtFecha)
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The appointment among those of one employee-service column that takes any schedule line from
    ''' lineaInicio up to (not including) lineaFin, or Nothing when the slot is free.
    ''' </summary>
    Private Function zFindLocked_Planning_Cita(ByVal citas As DsPlanning.Planning_CitaRow(), ByVal columna As Integer, ByVal lineaInicio As Integer, ByVal lineaFin As Integer) As DsPlanning.Planning_CitaRow
        If citas Is Nothing Then Return Nothing
        For Each cita As DsPlanning.Planning_CitaRow In citas
            If cita.LinServicioEmpleado <> columna Then Continue For
            ' An appointment with no end line counts as one line long: LinHorario 3 gives an end
            ' of 4.
            Dim fin As Decimal = If(cita.IsNull("LinHorarioFin"), cita.LinHorario + 1, cita.LinHorarioFin)
            If cita.LinHorario < lineaFin AndAlso fin > lineaInicio Then Return cita
        Next
        Return Nothing
    End Function

#End Region
End Class
