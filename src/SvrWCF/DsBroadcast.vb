Option Strict On
Option Explicit On

Imports System.Data

''' <summary>
''' Typed data set of the broadcast viewer: the messages logged (Cadenas) and the subscriptions with
''' their subscriber counts (Suscripciones).
''' </summary>
<Serializable(), Global.System.ComponentModel.DesignerCategory("code")>
Partial Public Class DsBroadcast
    Inherits DataSet

    Private tableCadenas As CadenasDataTable
    Private tableSuscripciones As SuscripcionesDataTable

    ''' <summary>
    ''' Each table is created once here and added to Tables, so the Cadenas and Suscripciones
    ''' properties return the same instances the data set holds and serialises.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        DataSetName = "DsBroadcast"
        tableCadenas = New CadenasDataTable()
        tableSuscripciones = New SuscripcionesDataTable()
        Tables.Add(tableCadenas)
        Tables.Add(tableSuscripciones)
    End Sub

    Public ReadOnly Property Cadenas As CadenasDataTable
        Get
            Return tableCadenas
        End Get
    End Property

    Public ReadOnly Property Suscripciones As SuscripcionesDataTable
        Get
            Return tableSuscripciones
        End Get
    End Property

    Public Class CadenasDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Cadenas")
            Columns.Add("Fecha", GetType(Date))
            Columns.Add("Cadena", GetType(String))
        End Sub

        ''' <summary>
        ''' Rows.Add fills the columns by position, so Fecha and Cadena must stay in the order the
        ''' constructor added their columns; the new row is returned already attached.
        ''' </summary>
        Public Function AddCadenasRow(Fecha As Date, Cadena As String) As DataRow
            Return Rows.Add(Fecha, Cadena)
        End Function

        ''' <summary>
        ''' DataTable.Clone builds its copy through CreateInstance, so this keeps clones typed as
        ''' CadenasDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New CadenasDataTable()
        End Function
    End Class

    Public Class SuscripcionesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Suscripciones")
            Columns.Add("CadenaSuscripcion", GetType(String))
            Columns.Add("NumeroDeSuscritos", GetType(Integer))
        End Sub

        ''' <summary>
        ''' The values are positional too: the subscription string first, then its subscriber count.
        ''' </summary>
        Public Function AddSuscripcionesRow(CadenaSuscripcion As String, NumeroDeSuscritos As Integer) As DataRow
            Return Rows.Add(CadenaSuscripcion, NumeroDeSuscritos)
        End Function

        ''' <summary>
        ''' As in CadenasDataTable, this keeps clones typed as SuscripcionesDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New SuscripcionesDataTable()
        End Function
    End Class
End Class
