Option Strict On
Option Explicit On

Imports System.Data

''' <summary>
''' Typed data set of the lock server: the locks held (Bloqueos) and the users logged in (Usuarios).
''' </summary>
<Serializable(), Global.System.ComponentModel.DesignerCategory("code")>
Partial Public Class DsBloqueos
    Inherits DataSet

    ''' <summary>
    ''' Rebinds the fields by table name from whatever Tables holds once the base constructor
    ''' returns. If a name is absent, its field stays Nothing and the matching property returns
    ''' Nothing. If a table of that name is not the typed class, CType throws.
    ''' </summary>
    Private tableBloqueos As BloqueosDataTable
    Private tableUsuarios As UsuariosDataTable

    ''' <summary>
    ''' Both tables come from their own constructors with all columns in place. Neither has a
    ''' primary key or constraint, so duplicate locks or users are accepted and Rows.Find cannot be
    ''' used.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        DataSetName = "DsBloqueos"
        tableBloqueos = New BloqueosDataTable()
        tableUsuarios = New UsuariosDataTable()
        Tables.Add(tableBloqueos)
        Tables.Add(tableUsuarios)
    End Sub

    Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        tableBloqueos = CType(Tables("Bloqueos"), BloqueosDataTable)
        tableUsuarios = CType(Tables("Usuarios"), UsuariosDataTable)
    End Sub

    Public ReadOnly Property Bloqueos As BloqueosDataTable
        Get
            Return tableBloqueos
        End Get
    End Property

    Public ReadOnly Property Usuarios As UsuariosDataTable
        Get
            Return tableUsuarios
        End Get
    End Property

    ''' <summary>
    ''' Clone copies structure only, so a new instance, which builds both tables with their columns,
    ''' stands in for it. Tables or columns added to this instance at run time are not carried over,
    ''' nor are this DataSet's own settings.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Return New DsBloqueos()
    End Function

    <Serializable()>
    Partial Public Class BloqueosDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Bloqueos")
            Columns.Add("Id_maquina", GetType(String))
            Columns.Add("Id_aplicacion", GetType(String))
            Columns.Add("Cad_Blo", GetType(String))
            Columns.Add("Cad_Blo_Des", GetType(String))
        End Sub

        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub

        ''' <summary>
        ''' Values are placed by position in the column order Id_maquina, Id_aplicacion, Cad_Blo,
        ''' Cad_Blo_Des. A Nothing argument is stored as the column default, DBNull, and the typed
        ''' getters then throw on reading it.
        ''' </summary>
        Public Function AddBloqueosRow(Id_maquina As String, Id_aplicacion As String, Cad_Blo As String, Cad_Blo_Des As String) As BloqueosRow
            Dim Fila = CType(NewRow(), BloqueosRow)
            Fila.ItemArray = New Object() {Id_maquina, Id_aplicacion, Cad_Blo, Cad_Blo_Des}
            Rows.Add(Fila)
            Return Fila
        End Function

        ''' <summary>
        ''' Makes NewRow return BloqueosRow, which the CType at the start of AddBloqueosRow depends
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New BloqueosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(BloqueosRow)
        End Function

        ''' <summary>
        ''' Used when DataTable builds another instance of this table, as in Clone or Copy, so the
        ''' copy keeps the typed row class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New BloqueosDataTable()
        End Function
    End Class

    <Serializable()>
    Partial Public Class UsuariosDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Usuarios")
            ' Column order here starts with Desc_licencia, unlike Bloqueos, and AddUsuariosRow's
            ' ItemArray follows it. So Id_maquina is the second value in a Usuarios row but the
            ' first in a Bloqueos row.
            Columns.Add("Desc_licencia", GetType(String))
            Columns.Add("Id_maquina", GetType(String))
            Columns.Add("Id_aplicacion", GetType(String))
            Columns.Add("Id_licencia", GetType(String))
        End Sub

        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub

        Public Function AddUsuariosRow(Desc_licencia As String, Id_maquina As String, Id_aplicacion As String, Id_licencia As String) As UsuariosRow
            Dim Fila = CType(NewRow(), UsuariosRow)
            Fila.ItemArray = New Object() {Desc_licencia, Id_maquina, Id_aplicacion, Id_licencia}
            Rows.Add(Fila)
            Return Fila
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New UsuariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(UsuariosRow)
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New UsuariosDataTable()
        End Function
    End Class

    Partial Public Class BloqueosRow
        Inherits DataRow

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reads the column by name on each access. CStr throws InvalidCastException when the cell
        ''' holds DBNull, so a row added with Nothing for this value cannot be read through the
        ''' property.
        ''' </summary>
        Public Property Id_maquina As String
            Get
                Return CStr(Me("Id_maquina"))
            End Get
            Set(value As String)
                Me("Id_maquina") = value
            End Set
        End Property

        Public Property Id_aplicacion As String
            Get
                Return CStr(Me("Id_aplicacion"))
            End Get
            Set(value As String)
                Me("Id_aplicacion") = value
            End Set
        End Property
    End Class

    Partial Public Class UsuariosRow
        Inherits DataRow

        ''' <summary>
        ''' As in BloqueosRow, only Id_maquina and Id_aplicacion have typed properties; the other
        ''' columns are read through the row's indexer by name.
        ''' </summary>
        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Id_maquina As String
            Get
                Return CStr(Me("Id_maquina"))
            End Get
            Set(value As String)
                Me("Id_maquina") = value
            End Set
        End Property

        Public Property Id_aplicacion As String
            Get
                Return CStr(Me("Id_aplicacion"))
            End Get
            Set(value As String)
                Me("Id_aplicacion") = value
            End Set
        End Property
    End Class
End Class
