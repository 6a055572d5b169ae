Option Explicit On
Option Strict Off

''' <summary>
''' Shared helpers for the maintenance screens. Nearly every key lookup here goes through
''' DataRowCollection.Find, so the tables passed in must have a PrimaryKey set.
''' </summary>
Public Class zDatos


#Region "Operaciones con DataRows"
    ''' <summary>
    ''' Comprueba que la fila no sea Nothing y que CADA UNA de las columnas indicadas no tenga valor NULO. 
    ''' Opcionalmente podemos indicar una columna que también debe ser comprobada, o sea, si está en la lista de columnas
    ''' de control debería estar incluida para contar como que tiene valor.
    ''' </summary>
    ''' <param name="dr">fila a comprobar</param>
    ''' <param name="Nombre">Lista de nombres de columna que queremos comprobar que no tengan valor.</param>
    Public Shared Function ValoresValidos(ByVal dr As DataRow, ByVal ParamArray Nombre() As String) As Boolean
        Return zDatos.ValoresValidos(dr, Nothing, Nombre)
    End Function
    ''' <summary>
    ''' Comprueba que la fila no sea Nothing y que CADA UNA de las columnas indicadas no tenga valor NULO. 
    ''' Opcionalmente podemos indicar una columna que también debe ser comprobada, o sea, si está en la lista de columnas
    ''' de control debería estar incluida para contar como que tiene valor.
    ''' </summary>
    ''' <param name="dr">fila a comprobar</param>
    ''' <param name="dc">si esta columna está en la lista de columnas a comprobar, debería estar incluida</param>
    ''' <param name="Nombre">Lista de nombres de columna que queremos comprobar que no tengan valor.</param>
    Public Shared Function ValoresValidos(ByVal dr As DataRow, ByVal dc As DataColumn, ByVal ParamArray Nombre() As String) As Boolean
        Dim Valido As Boolean = False

        ' A deleted row has no Default version, so it is rejected here before IsNull could throw
        ' on it.
        If dr Is Nothing OrElse dr.HasVersion(DataRowVersion.Default) = False Then Return False

        ' When dc is given, it must be one of the listed names or the result is False. With an
        ' empty list and no dc, the loops do nothing and the result is True.
        If Not dc Is Nothing Then
            For i As Integer = 0 To UBound(Nombre)
                If dc.ColumnName = Nombre(i) Then
                    Valido = True
                End If
            Next
            If Not Valido Then Return False
        End If

        For i As Integer = 0 To UBound(Nombre)
            If dr.IsNull(Nombre(i)) Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' Comprueba que la fila no sea Nothing y que TODAS las columnas de la tabla no tengan valor NULO.
    ''' </summary>
    ''' <param name="dr">fila a comprobar</param>
    ''' <history>
    ''' 13/12/2007
    ''' </history>
    Public Shared Function ValoresSinNulos(ByVal dr As DataRow) As Boolean
        Dim dc As DataColumn

        If dr Is Nothing OrElse dr.HasVersion(DataRowVersion.Default) = False Then Return False

        For Each dc In dr.Table.Columns
            If dr.IsNull(dc) Then Return False
        Next
        Return True
    End Function


    'Valido''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' FUNCION: ValoresModificados
    '
    ' METODO: Acordate que La fila debe contener versiones
    '         Default(con los datos nuevos) y Original (con los datos originales), 
    '         es decir, que la fila debe estar DataRowState = Modified
    '
    ' RECIBE: DataRow de la tabla con el rowstate = modified 
    '         y los nombre de las columnas.
    ' DEVUELVE: Mira el comentario de la cabecera de la funcion
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Devuelve True si alguna de las columnas especificadas ha sido modificada respecto al original. (Se compara versión Original con Default).
    ''' </summary>
    ''' <param name="dr">DataRow a comprobar (debería haber estado modificada)</param>
    ''' <param name="Nombre">Lista de nombres de colunnas a comprobar (Se compara versión Original con Default).</param>
    ''' <history>
    ''' 13/12/2007
    ''' </history>
    Public Shared Function ValoresModificados(ByVal dr As DataRow, ByVal ParamArray Nombre() As String) As Boolean
        Dim valOriginal As Object
        Dim valNuevo As Object

        If dr Is Nothing Then Return False

        ' A row with no Original version (an Added row) counts as modified, and so does a deleted
        ' row, which has no Default version. Only a Modified or Unchanged row reaches the
        ' column-by-column comparison.
        If dr.HasVersion(DataRowVersion.Original) = False OrElse dr.HasVersion(DataRowVersion.Default) = False Then Return True

        For i As Integer = 0 To UBound(Nombre)
            valOriginal = dr.Item(Nombre(i), DataRowVersion.Original)
            valNuevo = dr.Item(Nombre(i), DataRowVersion.Default)
            If Not valOriginal Is Nothing OrElse Not valNuevo Is Nothing Then
                If valOriginal Is Nothing OrElse valNuevo Is Nothing Then
                    Return True
                End If
                ' Decimals are compared by value because their text keeps the scale. For example,
                ' 1.0 and 1.00 are equal here but would differ as strings.
                If TypeOf valOriginal Is Decimal AndAlso TypeOf valNuevo Is Decimal Then
                    If CDec(valOriginal) = CDec(valNuevo) Then
                        Continue For
                    Else
                        Return True
                    End If
                End If
                ' Other types are compared as text. A DataRow gives DBNull rather than Nothing for
                ' a null column, so null and an empty string compare as equal.
                If valOriginal.ToString <> valNuevo.ToString Then
                    Return True
                End If
            End If
        Next
        Return False
    End Function

#End Region ' Operaciones con DataRows


#Region "Null-Controls"
    ''' <summary>
    ''' Recorre las tablas del mantenimiento dando valores por defecto a las columnas que permiten NULOS.
    ''' </summary>
    ''' <param name="Mto">Obj mantenimiento a normalizar...</param>
    ''' <remarks>Valida para Mantenimientos de una linea editable por registro en cada tabla</remarks>
    ''' <history>
    ''' 06/09/2013
    ''' </history>
    Public Shared Sub ControlaNulosMto(ByVal Mto As zMantenimiento)
        'Comprobar Nulos en la cabecera
        ControlaNulosTabla(Mto.Cab)
        'Comprobar Nulos en las líneas
        For i As Integer = 0 To Mto.Lin.GetUpperBound(0)
            ControlaNulosTabla(Mto.Lin(i))
        Next
    End Sub
    ''' <summary>
    ''' Recorre todas las filas de la tabla dando valor por defecto a las filas que permiten NULOS.
    ''' </summary>
    ''' <param name="Tabla">Tabla a normalizar...</param>
    ''' <remarks>Utiliza la funcion ControlaNulosFila</remarks>
    ''' <history>
    ''' 06/09/2013
    ''' </history>
    Public Shared Sub ControlaNulosTabla(ByVal Tabla As DataTable)
        If Not Tabla Is Nothing Then
            Try
                ' Select() with no arguments returns current rows only, so deleted rows are not
                ' touched.
                For Each Fila As DataRow In Tabla.Select
                    ControlaNulosFila(Fila)
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Recorre las columnas de la fila dando valor a sus columnas que permiten valor NULO.
    ''' </summary>
    ''' <param name="dr">fila a normalizar...</param>
    ''' <remarks>Asigna valores "por defecto" a las columnas de la fila que pemiten NULOS</remarks>
    ''' <history>
    ''' 11/03/2020 En el caso de SQLSERVER solo puede tener un DEFAULT=NULL la primera columna especificar
    ''' un DEFAULT en todas las columnas que permiten nulos.
    ''' </history>
    Public Shared Sub ControlaNulosFila(ByVal dr As DataRow)
        Dim Col As DataColumn
        If dr Is Nothing OrElse dr.Table Is Nothing Then Exit Sub   'Control...

        For Each Col In dr.Table.Columns
            ' Only columns that reject nulls and are currently null are filled. The column's own
            ' DefaultValue wins over the per-type fallback.
            If Not Col.AllowDBNull AndAlso dr.IsNull(Col) Then
                If Col.DefaultValue.GetType IsNot GetType(DBNull) Then
                    dr(Col) = Col.DefaultValue
                Else
                    ' Columns of any other type (Long, Double and so on) are left null.
                    If Col.DataType Is GetType(String) Then
                        dr(Col) = ""
                    End If
                    If Col.DataType Is GetType(Integer) Then
                        dr(Col) = 0
                    End If
                    If Col.DataType Is GetType(Decimal) Then
                        dr(Col) = 0D
                    End If
                    If Col.DataType Is GetType(Boolean) Then
                        dr(Col) = False
                    End If
                    If Col.DataType Is GetType(Date) Then
                        ' Date.Now.Date gives today's date with the time part set to midnight.
                        dr(Col) = Date.Now.Date
                    End If
                End If
            End If
        Next

    End Sub
#End Region '"Null-Controls"


#Region "Operaciones con DataTables"

    Public Shared Function MaxDecimalDeColumna(ByVal TblLin As DataTable, ByVal NombreColumna As String, Optional ByVal Subconjunto As String = "", Optional ByVal ComprobarBorradas As Boolean = True) As Decimal
        Dim res As Object

        res = MaxObjetorDeColumna(TblLin, NombreColumna, Subconjunto, ComprobarBorradas)

        ' No rows, or a String column, gives 0.
        If res Is Nothing OrElse TypeOf res Is String Then
            Return 0
        Else
            Return CDec(res)
        End If
    End Function
    Public Shared Function MaxObjetorDeColumna(ByVal TblLin As DataTable, ByVal NombreColumna As String, Optional ByVal Subconjunto As String = "", Optional ByVal ComprobarBorradas As Boolean = True) As Object
        Dim Res As Object = Nothing
        Dim Res2 As Object = Nothing
        Dim drs() As DataRow
        Dim maxPos As Integer

        If ComprobarBorradas Then
            ' Sorted ascending by the column, so the last element is the maximum. Deleted rows
            ' only keep an Original version, so the value is read from it.
            drs = TblLin.Select(Subconjunto, NombreColumna, DataViewRowState.Deleted)
            maxPos = drs.GetUpperBound(0)
            If maxPos >= 0 Then
                Res = drs(maxPos).Item(NombreColumna, DataRowVersion.Original)
            End If
        End If

        drs = TblLin.Select(Subconjunto, NombreColumna)
        maxPos = drs.GetUpperBound(0)
        If maxPos >= 0 Then
            Res2 = drs(maxPos).Item(NombreColumna)
        End If

        ' The result also covers values held by rows deleted but not yet accepted. For example,
        ' live values 3 and 7 plus a deleted 9 give 9 when ComprobarBorradas is True, and 7 when
        ' it is False.
        If Res Is Nothing And Res2 Is Nothing Then
            Return Nothing
        ElseIf Res Is Nothing Then
            Return Res2
        ElseIf Res2 Is Nothing Then
            Return Res
        Else
            ' Both values are converted to the type of the deleted-row value. For types not
            ' listed, the live value is returned.
            Select Case Res.GetType
                Case GetType(Integer)
                    If CInt(Res) >= CInt(Res2) Then
                        Return Res
                    Else
                        Return Res2
                    End If
                Case GetType(Decimal)
                    If CDec(Res) >= CDec(Res2) Then
                        Return Res
                    Else
                        Return Res2
                    End If
                Case GetType(String)
                    If CStr(Res) >= CStr(Res2) Then
                        Return Res
                    Else
                        Return Res2
                    End If
                Case GetType(Date)
                    If CDate(Res) >= CDate(Res2) Then
                        Return Res
                    Else
                        Return Res2
                    End If
                Case Else
                    Return Res2
            End Select
        End If
    End Function


#Region "Copia Datas"
    ''' <summary>
    ''' Se utiliza para poder editar cualquier linea de cualquier mantenimiento.
    ''' Copia una tabla en otra pero completamente editable.
    ''' </summary>
    ''' <param name="MtoDestino">Objeto mantenimiento donde queremos copiar los valores...</param>
    ''' <param name="MtoOrigen">Objeto mantenimiento fuente de los valores...</param>
    ''' <remarks>Esta copia se utiliza para poder editar alguna linea del mantenimiento</remarks>
    Public Shared Sub CopiaMtoParaEditar(ByVal MtoDestino As zMantenimiento, _
                                         ByVal MtoOrigen As zMantenimiento)
        If MtoDestino Is Nothing OrElse MtoOrigen Is Nothing Then Exit Sub
        If MtoDestino.Cab Is Nothing OrElse MtoOrigen.Cab Is Nothing OrElse MtoOrigen.FiltroOrderBy Is Nothing Then Exit Sub

        'Copiamos la tabla de la cabecera...
        CopiarTablaParaEdicion(MtoDestino.Cab, MtoOrigen.Cab, "", MtoOrigen.FiltroOrderBy(0))
        'Copiamos la tabla de la líneas...
        For i As Integer = 0 To MtoDestino.Lin.GetUpperBound(0)
            zDatos.CopiarTablaParaEdicion(MtoDestino.Lin(i), MtoOrigen.Lin(i), "", MtoOrigen.FiltroOrderBy(i))
        Next
    End Sub

    ''' <summary>
    ''' Copia todas las tablas de un objeto mantenimiento en otro "NO-EDITABLE".
    ''' </summary>
    ''' <param name="MtoDestino">Objeto mantenimiento donde queremos copiar los valores...</param>
    ''' <param name="MtoOrigen">Objeto mantenimiento fuente de los valores...</param>
    ''' <remarks>Esta copia no es editale y se utiliza normalmente en los procesos...</remarks>
    Public Shared Sub CopiaMto(ByVal MtoDestino As zMantenimiento, _
                               ByVal MtoOrigen As zMantenimiento)
        Dim sORDER_BY As String

        If MtoDestino Is Nothing OrElse MtoOrigen Is Nothing Then Exit Sub
        If MtoDestino.Cab Is Nothing OrElse MtoOrigen.Cab Is Nothing OrElse MtoOrigen.FiltroOrderBy Is Nothing Then Exit Sub

        'Copiamos la tabla de la cabecera...
        sORDER_BY = MtoOrigen.FiltroOrderBy(0)
        ' CopiarTabla leaves the copied rows in the Added state, unlike CopiarTablaParaEdicion.
        CopiarTabla(MtoDestino.Cab, MtoOrigen.Cab, "", sORDER_BY)
        'Ordenamos y copiamos la tabla de la líneas...
        For i As Integer = 0 To MtoDestino.Lin.GetUpperBound(0)
            sORDER_BY = MtoOrigen.FiltroOrderBy(i)
            zDatos.CopiarTabla(MtoDestino.Lin(i), MtoOrigen.Lin(i), "", sORDER_BY)
        Next
    End Sub
    ''' <summary>
    ''' Ixveren los cambios de una copia editada con una original (objetos TIPO Mantenimiento).
    ''' </summary>
    ''' <param name="MtoDestino">Objeto mantenimiento donde queremos copiar los valores...(TABLA DESTINO "NO-EDITABLE")</param>
    ''' <param name="MtoOrigen">Objeto mantenimiento fuente de los valores...(TABLA ORIGEN "EDITABLE")</param>
    ''' <remarks>Ixveren una copia editable con valores cambiados con una original "NO-EDITABLE" </remarks>
    Public Shared Sub IxverenMtoDeEdicion(ByVal MtoDestino As zMantenimiento, _
                                          ByVal MtoOrigen As zMantenimiento)
        If MtoDestino Is Nothing OrElse MtoOrigen Is Nothing Then Exit Sub
        If MtoDestino.Cab Is Nothing OrElse MtoOrigen.Cab Is Nothing OrElse MtoOrigen.FiltroOrderBy Is Nothing Then Exit Sub

        'Ixverenmos los cambios de editables a NO-EDITABLES... de la cabecera...
        IxverenrTablaEdicion(MtoDestino.Cab, MtoOrigen.Cab, MtoOrigen.FiltroOrderBy(0))
        'Ixverenmos los cambios de editables a NO-EDITABLES... de las tablas de las líneas...
        For i As Integer = 0 To MtoDestino.Lin.GetUpperBound(0)
            IxverenrTablaEdicion(MtoDestino.Lin(i), MtoOrigen.Lin(i), MtoOrigen.FiltroOrderBy(i))
        Next
    End Sub
    ''' <summary>
    ''' Crea una copia de una tabla con toda la especificación y condiciones indicadas...
    ''' </summary>
    ''' <param name="TablaOrigen">Tabla fuente de los datos... (No editable) </param>
    ''' <param name="sWHERE">Para filtrar los datos de la tabla fuente...</param>
    ''' <param name="sORDER_BY">Para ordenar los datos de la tabla fuente...</param>
    ''' <returns>DataTable = Datos cambiados...</returns>
    ''' <remarks>Usada para hacer copias de datos editables para extraer cambios y evitar que el usuario
    ''' pueda cambiar los datos de las tablas NO editables...</remarks>
    Public Shared Function CrearTablaEdicion(ByVal TablaOrigen As DataTable, _
                                             ByVal sWHERE As String, _
                                             ByVal sORDER_BY As String) As DataTable
        Dim TablaDestino As New DataTable
        Try
            ' Clone copies the schema, including the PrimaryKey, but no rows.
            TablaDestino = TablaOrigen.Clone 'Creamos la tabla con su estructura
            For Each dr As DataRow In TablaOrigen.Select(sWHERE, sORDER_BY)
                zDatos.CopiaDataRowEnTabla(TablaDestino, dr) 'Ordenadamente copiamos las filas filtradas según el orden deseado.
            Next
            ' Accepting makes the copied rows Unchanged. From then on, RowState reflects only the
            ' edits made on this copy, which is what IxverenrTablaEdicion relies on.
            TablaDestino.AcceptChanges()
        Catch ex As Exception
            ' On failure, the error is logged and whatever was built so far is returned: an empty
            ' or partly filled table.
            Escribir_log(String.Format("CrearTablaEdicion: TablaOrigen={0}  sWHERE={1}  sORDER_BY={2} ex.Message={3}", _
                                       TablaOrigen, sWHERE, sORDER_BY, ex.Message))
        End Try
        Return TablaDestino
    End Function
    ''' <summary>
    ''' Copia una tabla en otra pero completamente editable.
    ''' </summary>
    ''' <param name="TablaOrigen">Tabla fuente de los datos... (No editable) </param>
    ''' <param name="sWHERE">Para filtrar los datos de la tabla fuente...</param>
    ''' <param name="sORDER_BY">Para ordenar los datos de la tabla fuente...</param>
    ''' <remarks>Esta copia se utiliza normalmente para permitir editar datos de tablas 
    ''' que no lo serían... y se conoce cual es el original.
    ''' Sirve para editar una linea de un mantenimiento o de cualquier tabla, por ejemplo.</remarks>
    Public Shared Sub CopiarTablaParaEdicion(ByVal TablaDestino As DataTable, _
                                             ByVal TablaOrigen As DataTable, _
                                             ByVal sWHERE As String, _
                                             ByVal sORDER_BY As String)
        If TablaOrigen Is Nothing Or TablaDestino Is Nothing Then Exit Sub
        Try
            'Vaciamos la tabla de Destino para copiar todas las filas de la tabla origen... 
            'Pero limpiamos previamente las asignaciones del DataView de la tabla de destino...
            TablaDestino.Clear()
            'Copiamos los datos de la tabla fuente en la tabla de destino... lineas filtradas según el orden deseado.
            For Each dr As DataRow In TablaOrigen.Select(sWHERE, sORDER_BY)
                zDatos.CopiaDataRowEnTabla(TablaDestino, dr)
            Next
            ' Same baseline as in CrearTablaEdicion: the copy starts with every row Unchanged.
            TablaDestino.AcceptChanges()
        Catch ex As Exception
            Escribir_log(String.Format("CopiarTablaParaEdicion: TablaDestino={0}   TablaOrigen={1}  sWHERE={2}  sORDER_BY={3} ex.Message={4} EnvironmentStack = {5}", _
                                       TablaDestino, TablaOrigen, sWHERE, sORDER_BY, ex.Message, System.Environment.StackTrace))
        End Try
    End Sub

    ''' <summary>
    ''' Copia una tabla en otra "completamente" sin editar ni filtrar el contenido.
    ''' </summary>
    ''' <param name="TablaDestino">La tabla con los datos copiados...</param>
    ''' <param name="TablaOrigen">Tabla con los datos originales a copiar...</param>
    ''' <param name="sWHERE">Cadena WHERE para filtrar...</param>
    ''' <param name="sORDER_BY">Cadena sbre el ORDEN de los datos en la tabla copiada...</param>
    ''' <remarks>Se utiliza para copiar datos capturados en la cache de una ejecución a una bd fija en disco.</remarks>
    Public Shared Sub CopiarTabla(ByVal TablaDestino As DataTable,
                                  ByVal TablaOrigen As DataTable,
                                  ByVal sWHERE As String,
                                  ByVal sORDER_BY As String)

        If TablaOrigen Is Nothing Or TablaDestino Is Nothing Then Exit Sub
        'Vaciamos la tabla de Destino para copiar todas las filas de la tabla origen... 
        'Pero limpiamos previamente las asignaciones del DataView de la tabla de destino...
        TablaDestino.Clear()
        'Copiamos los datos de la tabla fuente en la tabla de destino... lineas filtradas según el orden deseado.
        For Each dr As DataRow In TablaOrigen.Select(sWHERE, sORDER_BY)
            zDatos.CopiaDataRowEnTabla(TablaDestino, dr)
        Next
    End Sub

    ''' <summary>
    ''' Ixveren los cambios de una tabla copia editada con una original.
    ''' </summary>
    ''' <param name="TablaDestino">Tabla destino "No editada"...</param>
    ''' <param name="TablaOrigen">Tabla origen editada...</param>
    Public Shared Sub IxverenrTablaEdicion(ByRef TablaDestino As DataTable, _
                                           ByVal TablaOrigen As DataTable, _
                                           Optional ByVal sOrderBy As String = "")
        Dim drDst As DataRow
        Dim drOrig As DataRow

        If TablaOrigen Is Nothing Or TablaDestino Is Nothing Then Exit Sub

        'PRIMERO: Borramos los registros que hayan sido borrados de la tabla original en la tabla destino...
        For Each drOrig In TablaOrigen.Select("", "", DataViewRowState.Deleted)
            drDst = zDatos.BuscaDataRowPorKey(TablaDestino, zDatos.ObtenerPrimaryKey(drOrig))
            If Not drDst Is Nothing Then drDst.Delete()
        Next

        If sOrderBy Is Nothing Then sOrderBy = "" 'Evitamos Exception si nos llegar un valor Null...
        'SEGUNDO: Añadimos/modificamos los registros añadidos/modificados que nos hayan pasado...
        For Each drOrig In TablaOrigen.Select("", sOrderBy)
            'Si la linea ha cambiado entonces copiamos los cambios...
            If drOrig.RowState <> DataRowState.Unchanged Then
                drDst = zDatos.BuscaDataRowPorKey(TablaDestino, zDatos.ObtenerPrimaryKey(drOrig))
                If drDst Is Nothing Then
                    ' A key missing from the destination is appended as a new Added row. An
                    ' existing key is overwritten in place, which leaves that row Modified.
                    zDatos.CopiaDataRowEnTabla(TablaDestino, drOrig)
                Else
                    zDatos.CopiaDataRow(drDst, drOrig)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copia una DataRow incluidos los errores de columna a una fila que será creada en la tabla indicada.
    ''' </summary>
    ''' <param name="Tabla">Tabla destino</param>
    ''' <param name="Dr">Fila original a copiar</param>
    ''' <remarks>Añadimos la fila a la tabla y hacemos Accept para marcarla como no modificada.</remarks>
    Public Shared Sub CopiaDataRowEnTabla(ByVal Tabla As DataTable, ByVal Dr As DataRow)
        Dim drNuevo As DataRow

        ' NewRow gives the row the destination's schema and column defaults. The row stays Added
        ' until the caller calls AcceptChanges.
        drNuevo = Tabla.NewRow ' Creamos nueva fila en la tabla indicada
        CopiaDataRow(drNuevo, Dr) ' Copiamos los datos de la fila origen en la nueva fila
        Tabla.Rows.Add(drNuevo) ' Añadimos su correspondiente DataRow a la tabla indicada
    End Sub
    ''' <summary>
    ''' Copia una DataRow incluidos los errores de columna a las filas de copia que hayáis creado
    ''' así como los valores, estados y errores.
    ''' </summary>
    ''' <param name="DrDestino">Fila destino de copia</param>
    ''' <param name="DrOrigen">Fila a copiar</param>
    ''' <remarks>Esta función sirve para copiar en tablas editables y no editables...</remarks>
    Public Shared Sub CopiaDataRow(ByVal DrDestino As DataRow, ByVal DrOrigen As DataRow)
        Dim Col As DataColumn

        If Not DrDestino Is Nothing AndAlso Not DrOrigen Is Nothing Then
            ' ClearErrors also clears the row-level error text. Only column errors are copied back
            ' from the origin.
            DrDestino.ClearErrors()
            For Each Col In DrDestino.Table.Columns
                ' ReadOnly destination columns, and columns the origin table lacks, keep their own
                ' values.
                If Not Col.ReadOnly AndAlso DrOrigen.Table.Columns.Contains(Col.ColumnName) Then 'DrOrigen.Table.Columns.Contains(Col.ColumnName) corrige q no copie las columnas autoincrementales en BB.DD oracle
                    ' This reads the origin's current values, so the origin row must not be
                    ' deleted.
                    DrDestino(Col.ColumnName) = DrOrigen(Col.ColumnName)
                End If
            Next

            If DrOrigen.HasErrors Then
                For Each ColError As DataColumn In DrOrigen.GetColumnsInError
                    If DrDestino.Table.Columns.Contains(ColError.ColumnName) Then
                        DrDestino.SetColumnError(ColError.ColumnName, DrOrigen.GetColumnError(ColError.ColumnName))
                    End If
                Next
            End If
        End If
    End Sub

    Public Shared Function BuscaDataRowPorKey(ByVal Tabla As DataTable, ByVal ClaveBusqueda As Object()) As DataRow
        ' Returns Nothing when no row has that key. The table must have a PrimaryKey.
        Return Tabla.Rows.Find(ClaveBusqueda)
    End Function
    ''' <summary>
    ''' Devuelve los valores de la clave primaria de la Fila indicada.
    ''' </summary>
    ''' <param name="Dr">Fila con los datos cuya clave quiere extraerse</param>
    Public Shared Function ObtenerPrimaryKey(ByVal Dr As DataRow) As Object()
        Dim oClave As Object()
        Dim i As Integer
        Dim ver As DataRowVersion

        ' Deleted rows have no Current version, so their key is read from the Original version.
        If Dr.HasVersion(DataRowVersion.Current) Then
            ver = DataRowVersion.Current
        Else
            ver = DataRowVersion.Original
        End If
        ' One slot per primary key column, in PrimaryKey order.
        ReDim oClave(Dr.Table.PrimaryKey.GetUpperBound(0))
        For i = 0 To Dr.Table.PrimaryKey.GetUpperBound(0)
            oClave(i) = Dr(Dr.Table.PrimaryKey(i).Ordinal, ver)
        Next
        Return oClave
    End Function
#End Region '"Copia Datas"


    ''' <summary>
    ''' Los valores de las lineas de detalle copiadas desde el moto original suelen tener
    ''' la clave principal de la copia... Esta funcion, lo que hace es copiar la nueva
    ''' clave principal del mto. (cabecera) a la clave principal de todas sus lineas.
    ''' OJO!! Es necesario que la clave principal de la cabecera se modifique antes que
    ''' los detalles...
    ''' </summary>
    ''' <param name="Cab">Cabecera del mantenimiento</param>
    ''' <param name="Lin">Detalles del mantenimiento</param>
    ''' <param name="Codigo">Valores de cada campo de la clave principal</param>
    ''' <history>
    ''' 23/06/2020 Asignación de la clave primaria de la cabecera a los detalles
    ''' cuando se trata de mantenimientos de clave autoincremental como los Diarios de 
    ''' venta y compras. Al tiempo resolvemos el problema de que los Resvta ya contabilizados
    ''' no se quedaran en el diario de compras/ventas del siguiente periodo.
    ''' </history>
    Public Sub CambiarClavePrincipal(ByVal Cab As DataTable, _
                                ByVal Lin() As DataTable, _
                                ByVal ParamArray Codigo() As Object)
        Dim Fila As DataRow
        Dim i As Integer
        Dim k As Integer

        With Cab
            'MODIFICAREMOS los valores de las clave principal.
            For i = 0 To Codigo.GetUpperBound(0)
                ' Codigo(i) goes to the i-th header key column, and only the first header row is
                ' changed. Codigo must not have more entries than the key has columns.
                .Rows(0).Item(.PrimaryKey(i).Ordinal) = Codigo(i)
            Next
            ' SetAdded only works on an Unchanged row, so the changes are accepted first. The row
            ' then counts as new and is inserted rather than updated.
            .Rows(0).AcceptChanges()
            .Rows(0).SetAdded()
        End With

        For i = 1 To Lin.GetUpperBound(0)
            If Not Lin(i) Is Nothing Then
                For Each Fila In Lin(i).Select
                    'MODIFICAREMOS los valores de las clave principal.
                    For k = 0 To Codigo.GetUpperBound(0)
                        ' Line rows are written at the header's key ordinals. Line tables must
                        ' hold the header key columns in the same positions.
                        Fila.Item(Cab.PrimaryKey(k).Ordinal) = Codigo(k)
                    Next
                    Fila.AcceptChanges()
                    Fila.SetAdded()
                Next
            End If
        Next
    End Sub


#Region "Operaciones con Listas de DataRows"


    ''' <summary>
    ''' Genera a partir de una tabla original (Tabla), la lista de filas que han sido
    ''' borradas en una copia de la tabla original.
    ''' </summary>
    ''' <param name="TablaCopia">Debe ser la copia de Tabla que hemos cambiado (mirará si la fila EXISTE y si NO la detectará como borrada)</param>
    ''' <param name="TablaOrigen">Tabla original, es la que nos detectará las nuevas filas creadoas en la copia</param>
    ''' <returns>Lista de DataRows borrados</returns>
    Public Shared Function ListaLineasBorradas(ByVal TablaCopia As DataTable, ByVal TablaOrigen As DataTable) As List(Of DataRow)
        Dim DrOrigen As DataRow
        Dim DrCopia As DataRow
        Dim ColDr As New List(Of DataRow)

        If TablaOrigen Is Nothing Or TablaCopia Is Nothing Then Return ColDr

        ' This returns the rows of TablaCopia whose key is not found in TablaOrigen. Deleted rows
        ' are not scanned.
        For Each DrCopia In TablaCopia.Select()
            DrOrigen = zDatos.BuscaDataRowPorKey(TablaOrigen, zDatos.ObtenerPrimaryKey(DrCopia))
            If DrOrigen Is Nothing Then ColDr.Add(DrCopia)
        Next
        Return ColDr
    End Function


    ''' <summary>
    ''' Genera a partir de una tabla original (Tabla), la lista de filas nuevas creadas
    ''' en una copia de la tabla original.
    ''' </summary>
    ''' <param name="TablaCopia">Tabla original, es la que nos detectará las nuevas filas creadoas en la copia</param>
    ''' <param name="TablaOrigen">Debe ser la copia de Tabla que hemos cambiado (mirará si la fila EXISTE y SI la detectará como NO creada desde original)</param>
    ''' <returns>Lista de DataRows nuevos</returns>
    Public Shared Function ListaLineasNuevas(ByVal TablaCopia As DataTable, ByVal TablaOrigen As DataTable) As List(Of DataRow)
        Dim DrOrigen As DataRow
        Dim DrCopia As DataRow
        Dim ColDr As New List(Of DataRow)

        If TablaOrigen Is Nothing Or TablaCopia Is Nothing Then Return ColDr

        ' This returns the rows of TablaOrigen whose key is not found in TablaCopia.
        For Each DrOrigen In TablaOrigen.Select()
            DrCopia = zDatos.BuscaDataRowPorKey(TablaCopia, zDatos.ObtenerPrimaryKey(DrOrigen))
            If DrCopia Is Nothing Then ColDr.Add(DrOrigen)
        Next
        Return ColDr
    End Function

    ''' <summary>
    ''' Genera a partir de una tabla original (Tabla), la lista de filas modificadas en
    ''' una copia de la tabla original.
    ''' </summary>
    ''' <param name="TablaCopia">Debe ser la copia de TablaOrigen que hemos cambiado</param>
    ''' <param name="TablaOrigen">Tabla original, es la que nos detectará las filas modificadas en la TablaCopia</param>
    ''' <param name="Columnas">Si las filas de TablaCopia que tienen la misma clave que las de TablaOrigen, tienen en todas
    ''' las columnas MODIFICADAS, los mismos valores, NO las recogeremos en la lista.</param>
    ''' <returns>Lista de filas con los DataRow de TablaCopia que han sido modificados respecto de los originales de TablaOrigen</returns>
    Public Shared Function ListaLineasModificadas(ByVal TablaCopia As DataTable, ByVal TablaOrigen As DataTable, ByVal ParamArray Columnas() As String) As Dictionary(Of DataRow, DataRow)
        Dim DrOrigen As DataRow
        Dim DrCopia As DataRow
        Dim Colec As New Dictionary(Of DataRow, DataRow)

        If TablaOrigen Is Nothing Or TablaCopia Is Nothing Then Return Colec

        ' Each entry maps the TablaOrigen row to the TablaCopia row with the same key.
        For Each DrOrigen In TablaOrigen.Select()
            DrCopia = zDatos.BuscaDataRowPorKey(TablaCopia, zDatos.ObtenerPrimaryKey(DrOrigen))
            If Not DrCopia Is Nothing Then
                ' When the method is called with no column names, Columnas is an empty array, not
                ' Nothing. The comparison over no columns is then True, so nothing is listed.
                ' Every matched pair is listed only when Nothing is passed explicitly.
                If Not Columnas Is Nothing Then
                    If Not ComparaIgualdadDataRowEnColumnas(DrOrigen, DrCopia, Columnas) Then
                        Colec.Add(DrOrigen, DrCopia)
                    End If
                Else
                    Colec.Add(DrOrigen, DrCopia)
                End If
            End If
        Next
        Return Colec
    End Function

    ''' <summary>
    ''' Comprueba la identidad de valores en las columnas especificadas de las dos filas indicadas
    ''' </summary>
    ''' <param name="DrA">Primera fila a comparar</param>
    ''' <param name="DrB">Segunda fila a comparar</param>
    ''' <param name="Columnas">Lista de columnas a comparar</param>
    Public Shared Function ComparaIgualdadDataRowEnColumnas(ByVal DrA As DataRow, ByVal DrB As DataRow, ByVal ParamArray Columnas() As String) As Boolean
        If DrA Is Nothing OrElse DrB Is Nothing Then Return False

        For Each i As String In Columnas
            ' The comparison is by text, so DBNull equals "" and Decimal 1.0 differs from 1.00.
            If DrA.Item(i).ToString <> DrB.Item(i).ToString Then Return False
        Next
        Return True
    End Function


    Private Shared Sub Escribir_log(ByVal msg As String)
        'Grabamos en un log la mayor parte de enventos producidos...
        Try  'LLEVAMOS LOG DE LOS ERRORES PRODUCIDOS EN EL SERVICIO...
            ' The log is appended to, one line per call, and write failures are ignored.
            My.Computer.FileSystem.WriteAllText(zClsAplicacion.Rutas.Logs & "\zDatos.log", Date.Now.ToString & "> " & msg & vbNewLine, True)
        Catch
            'Si no podemos escribir el log olvidamos la cosa...
        End Try
    End Sub


#End Region 'Operaciones con Listas de DataRows


#End Region '"Operaciones con DataTables"

End Class
