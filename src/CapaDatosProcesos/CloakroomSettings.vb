Imports CapaDatos

Partial Public Class CloakroomSettings
    Implements IDisposable

    Private ReadOnly mdtConfigGuardarropas As DsConfigGuardarropa.ConfigGuardarropaDataTable

    Dim mEmpleadoLogado As Decimal
    Dim mFilaGuardarropaCheckIn As DsConfigGuardarropa.ConfigGuardarropaRow

    Private ReadOnly mObjDatos As System.Data.DataTable
    Private ReadOnly mIndexToCero As Integer

    Private NombreTicket As String
    Private NroOfertasRegaloActivas As Boolean

    Public Event CheckRequested As CheckHandler

    ''' <summary>
    ''' Values start at 1, so a zero state matches none of these.
    ''' </summary>
    Private Enum CloakroomState As Short
        Available = 1
        Occupied = 2
        Reserved = 3
    End Enum

    ''' <summary>
    ''' The handler reports through CreditoLineaActual whether the current line is credit.
    ''' </summary>
    Public Delegate Sub CheckHandler(Obj As CloakroomSettings, ByRef CreditoLineaActual As Boolean)

    Private _hanger As Decimal

    ''' <summary>
    ''' The hanger taken by the last check-in, 0 when none.
    ''' </summary>
    Public ReadOnly Property UltimaPercha As Decimal
        Get
            Return _hanger
        End Get
    End Property

    ''' <summary>
    ''' Checks a garment in at cloakroom Guardarropa: takes hanger Numero when it is free, else the
    ''' first free one, and keeps it in UltimaPercha (0 when every hanger is taken). With Ocupar the hanger
    ''' is marked taken at once.
    ''' </summary>
    Public Sub AsignarPercha(ByVal Guardarropa As Decimal, ByVal Numero As Decimal, ByVal Texto As String, ByVal Ocupar As Boolean)
        Dim Perchas As New CapaDatos.DsGuardarropaTPV.PerchaDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' Only free hangers (Ocupada null or 0) of this cloakroom are loaded, asked in Numero
            ' order, so Perchas(0) is the lowest free number.
            ta.FillConParametros(Perchas, "*", "Percha", "Guardarropa_Codigo = @Guardarropa AND (Ocupada IS NULL OR Ocupada = 0)",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Guardarropa", Guardarropa)}, "Numero", True)
            ' The lookup runs on the filtered table, so a taken hanger is never found here. For
            ' example, with free hangers 3, 5 and 8, Numero 5 gives 5, while Numero 4 (taken or
            ' missing) falls back to 3.
            Dim Libre As CapaDatos.DsGuardarropaTPV.PerchaRow = Perchas.FindByGuardarropa_CodigoNumero(Guardarropa, Numero)
            If Libre Is Nothing AndAlso Perchas.Count > 0 Then Libre = Perchas(0)
            ' Set before the Ocupar check, so UltimaPercha reports the chosen hanger even when it
            ' is not marked taken. With no free hanger it becomes 0 and nothing is written.
            _hanger = If(Libre Is Nothing, 0D, Libre.Numero)
            If Libre IsNot Nothing AndAlso Ocupar Then
                Libre("Ocupada") = True
                Libre.FechaYHora = Date.Now
                ' Marking and saving happen only for the chosen hanger, after the lookup. Between
                ' the fill and this update, another terminal may take the same free hanger.
                ta.Update(Perchas, "*", "Percha")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Frees the hangers (a refunded document's).
    ''' </summary>
    Public Sub LiberarPerchas(ByVal Perchas As CapaDatos.DsGuardarropaTPV.PerchaDataTable)
        ' A Nothing or empty table returns before any database work.
        If Perchas Is Nothing OrElse Perchas.Count = 0 Then Return
        For Each Percha As CapaDatos.DsGuardarropaTPV.PerchaRow In Perchas
            Percha("Ocupada") = False
            ' Clearing the document link means the document lookups by DocSerie/DocNumero no
            ' longer find this hanger.
            For Each Columna As String In {"DocSerie", "DocTipo", "DocNumero", "DocTerminal", "DocFecha", "DocLinea"}
                Percha(Columna) = DBNull.Value
            Next
        Next
        ' One Update writes every hanger of the table, after all rows are changed in memory.
        Using ta As New CapaUtil.zTableAdapter
            ta.Update(Perchas, "*", "Percha")
        End Using
    End Sub

    ''' <summary>
    ''' The hangers taken by the document.
    ''' </summary>
    Public Shared Function ObtenerPerchasDocumento(ByVal Cabecera As CapaDatos.DsDocumentos.Documentos_CabeceraRow) As CapaDatos.DsGuardarropaTPV.PerchaDataTable
        Dim Perchas As New CapaDatos.DsGuardarropaTPV.PerchaDataTable
        Using ta As New CapaUtil.zTableAdapter
            ' Matches Serie and Numero but not Terminal, and only hangers still taken. The
            ' printing overload of ActualizarPerchas also matches Terminal and ignores Ocupada.
            ta.FillConParametros(Perchas, "*", "Percha", "DocSerie = @Serie AND DocNumero = @Numero AND Ocupada = 1",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Cabecera.Serie), New SqlClient.SqlParameter("@Numero", Cabecera.Numero)},
                                 "Guardarropa_Codigo, Numero", True)
        End Using
        Return Perchas
    End Function

    ''' <summary>
    ''' Ties the hangers of the sold lines (Codigo_Guardarropa, Numero_Percha) to the document.
    ''' </summary>
    Public Shared Sub ActualizarPerchas(ByVal Lineas As CapaDatos.DsComandas.Comandas_LineasDataTable, ByVal Cabecera As CapaDatos.DsDocumentos.Documentos_CabeceraRow)
        Using ta As New CapaUtil.zTableAdapter
            ' Only lines that carry both a cloakroom code and a hanger number are linked; other
            ' sold lines are skipped.
            For Each Linea As CapaDatos.DsComandas.Comandas_LineasRow In Lineas.Select("Codigo_Guardarropa > 0 AND Numero_Percha > 0")
                Dim Perchas As New CapaDatos.DsGuardarropaTPV.PerchaDataTable
                ' One fill and one update per line. The filter does not test Ocupada, so a hanger
                ' already taken is linked again, to this document and line.
                ta.FillConParametros(Perchas, "*", "Percha", "Guardarropa_Codigo = @Guardarropa AND Numero = @Numero",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Guardarropa", Linea.Codigo_Guardarropa), New SqlClient.SqlParameter("@Numero", Linea.Numero_Percha)},
                                     "", True)
                For Each Percha As CapaDatos.DsGuardarropaTPV.PerchaRow In Perchas
                    Percha("Ocupada") = True
                    Percha("DocSerie") = Cabecera.Serie
                    Percha("DocTipo") = Cabecera.Tipo
                    Percha("DocNumero") = Cabecera.Numero
                    Percha("DocTerminal") = Cabecera.Terminal
                    Percha("DocFecha") = Cabecera.Fecha
                    ' DocLinea keeps the sold line, so each hanger points to the exact line that
                    ' charged it.
                    Percha("DocLinea") = Linea.Linea
                    Percha.FechaYHora = Date.Now
                Next
                ta.Update(Perchas, "*", "Percha")
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The hangers tied to the document, for their tickets: each with the premises' identification
    ''' (Local), and one more print counted on the hanger.
    ''' </summary>
    Public Shared Function ActualizarPerchas(ByVal Cabecera As CapaDatos.DsDocumentos.Documentos_CabeceraRow, ByVal Local As String) As CapaDatos.DsGuardarropaTPV.PerchasImpresionDataTable
        Dim Resultado As New CapaDatos.DsGuardarropaTPV.PerchasImpresionDataTable
        Using ta As New CapaUtil.zTableAdapter
            Dim Perchas As New CapaDatos.DsGuardarropaTPV.PerchaDataTable
            ta.FillConParametros(Perchas, "*", "Percha", "DocSerie = @Serie AND DocNumero = @Numero AND DocTerminal = @Terminal",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Cabecera.Serie), New SqlClient.SqlParameter("@Numero", Cabecera.Numero),
                                                                            New SqlClient.SqlParameter("@Terminal", Cabecera.Terminal)},
                                 "Guardarropa_Codigo, Numero", True)
            For Each Percha As CapaDatos.DsGuardarropaTPV.PerchaRow In Perchas
                ' A null count counts as 0, so the first print stores 1, and a hanger printed
                ' twice before goes to 3.
                Percha.NumImpresiones = If(Percha.IsNull("NumImpresiones"), 0D, Percha.NumImpresiones) + 1D
                Dim Fila As DataRow = Resultado.NewRow()
                ' Columns are copied by name, so every Percha column must also exist in
                ' PerchasImpresionDataTable, or the assignment fails.
                For Each Columna As DataColumn In Perchas.Columns
                    Fila(Columna.ColumnName) = Percha(Columna)
                Next
                ' Local is set after the copy, so it is never overwritten by a Percha column.
                Fila("Local") = Local
                Resultado.Rows.Add(Fila)
            Next
            ' The update is skipped when the document has no hangers; otherwise the new print
            ' counts are saved before the rows are returned.
            If Perchas.Rows.Count > 0 Then ta.Update(Perchas, "*", "Percha")
        End Using
        Return Resultado
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only the two DataTable fields are disposed; the Nothing checks let Dispose run even when
        ' they were never set.
        If mdtConfigGuardarropas IsNot Nothing Then mdtConfigGuardarropas.Dispose()
        If mObjDatos IsNot Nothing Then mObjDatos.Dispose()
    End Sub

End Class
