' Keeps a list of dates and a decimal total for each string key.
Imports CapaUtil
Imports Newtonsoft.Json

Public Class KeyedDateTotals
    Private _datesByKey As Dictionary(Of String, List(Of Date))
    Private _totalsByKey As Dictionary(Of String, Decimal)
    Private _initialized As Boolean

    Public ReadOnly Property IsLoaded As Boolean
        Get
            ' Nothing or empty gives False, OrElse stopping before First, which would throw on an
            ' empty dictionary; otherwise the first key must differ from
            ' ProcesosClientes.sow.bblw.
            Return Not (Me._totalsByKey Is Nothing OrElse Me._totalsByKey.Count = 0 OrElse CType(Me._totalsByKey.Keys, IEnumerable(Of String)).First.Equals(ProcesosClientes.sow.bblw))
        End Get
    End Property
End Class
