Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' A caller's access to the database: typed tables filled from a query, single values, and
''' changes saved back.
''' </summary>
Public Class SessionContext

    Public Class SessionItem
        Private _value As Object
        ''' <summary>
        ''' A stored Nothing and a missing value both leave _value as Nothing. Read _isSet to tell
        ''' them apart.
        ''' </summary>
        Private _isSet As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object)
            _value = value
            _isSet = True
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return _value
            End Get
        End Property

        Public ReadOnly Property IsSet As Boolean
            Get
                Return _isSet
            End Get
        End Property
    End Class

    Public Class SessionEntry
        Private _id As Integer
        Private _name As String

        Public Sub New(ByVal id As Integer, ByVal name As String)
            _id = id
            _name = name
        End Sub

        ''' <summary>
        ''' 0 when the save went through, otherwise the adapter's error code.
        ''' </summary>
        Public ReadOnly Property ErrorCode As Integer
            Get
                Return _id
            End Get
        End Property

        Public ReadOnly Property MensajeError As String
            Get
                Return _name
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Fills Tabla with SELECT Campos FROM Origen WHERE Filtro (its @ values in Parametros);
    ''' False when the query fails.
    ''' </summary>
    Public Function FillTable(ByVal Tabla As DataTable, ByVal Campos As String, ByVal Origen As String, ByVal Filtro As String, ByVal Parametros As List(Of SqlParameter),
                              Optional ByVal Orden As String = "", Optional ByVal ForzarAllowNull As Boolean = False, Optional ByVal Vaciar As Boolean = True, Optional ByVal Agrupar As String = "") As Boolean
        Using Adaptador As New zTableAdapter
            Adaptador.FillConParametros(Tabla, Campos, Origen, Filtro, If(Parametros, New List(Of SqlParameter)), Orden, ForzarAllowNull, Vaciar, Agrupar)
            Return Adaptador.ErrorCodigo = 0
        End Using
    End Function

    ''' <summary>
    ''' Fills Tabla with the rows of a whole SELECT; False when it fails.
    ''' </summary>
    Public Function ejecutarSelect(ByVal Tabla As DataTable, ByVal Consulta As String, Optional ByVal Parametros As List(Of SqlParameter) = Nothing) As Boolean
        Using Adaptador As New zTableAdapter
            Adaptador.FillRawconParametros(Tabla, Consulta, False, True, If(Parametros, New List(Of SqlParameter)))
            Return Adaptador.ErrorCodigo = 0
        End Using
    End Function

    ''' <summary>
    ''' The first value the query returns; an item that is not set when it returns no row.
    ''' </summary>
    Public Function ExecuteScalar(ByVal Consulta As String, ByVal Parametros As List(Of SqlParameter)) As SessionItem
        Dim Tabla As New DataTable
        If Not ejecutarSelect(Tabla, Consulta, Parametros) OrElse Tabla.Rows.Count = 0 Then Return New SessionItem()
        Dim Valor As Object = Tabla.Rows(0)(0)
        Return New SessionItem(If(IsDBNull(Valor), Nothing, Valor))
    End Function

    ''' <summary>
    ''' Saves the added, changed and deleted rows of Tabla to the table of the same name.
    ''' </summary>
    Public Function DatosTrans(ByVal Tabla As DataTable) As SessionEntry
        Using Adaptador As New zTableAdapter
            Adaptador.Update(Tabla)
            Return New SessionEntry(Adaptador.ErrorCodigo, Adaptador.ErrorDescripcion)
        End Using
    End Function

End Class
