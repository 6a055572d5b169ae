''' <summary>
''' Meets the searcher-selector contract by passing every property and method on to an inner
''' selector built by a shared default factory. InitSelectorPorDefecto must run before any instance
''' is created, because the constructor calls that factory, and a Nothing factory raises a
''' NullReferenceException. The string-based EnlaceDatos overload first runs a query into a
''' DataTable, and the DataTable overloads then hand the table to the inner selector. Disposing this
''' object disposes that selector.
''' </summary>
Public Class zFormBuscador : Implements ISelectorBuscador(Of DataTable, DataRow)
    Private mSelector As ISelectorBuscador(Of DataTable, DataRow)

    ''' <summary>
    ''' Shared by every instance, so replacing it only affects selectors created afterwards.
    ''' </summary>
    Private Shared shSelectorDefecto As SelectorPorDefectoBase

    Public Shared Sub InitSelectorPorDefecto(s As SelectorPorDefectoBase)
        shSelectorDefecto = s
    End Sub

    Public ReadOnly Property CodSeleccionado As String Implements ISelectorBuscador(Of DataTable, DataRow).CodSeleccionado
        Get
            Return Me.mSelector.CodSeleccionado
        End Get
    End Property

    Public ReadOnly Property CodSeleccionadoN As String() Implements ISelectorBuscador(Of DataTable, DataRow).CodSeleccionadoN
        Get
            Return Me.mSelector.CodSeleccionadoN
        End Get
    End Property

    Public ReadOnly Property RowSeleccionado As System.Data.DataRow Implements ISelectorBuscador(Of DataTable, DataRow).RowSeleccionado
        Get
            Return Me.mSelector.RowSeleccionado
        End Get
    End Property

    Public Sub New()
        Me.mSelector = shSelectorDefecto.CrearSelectorPorDefecto()
    End Sub


    Public Sub EstablecerIndexOrdenacion(index As Integer) Implements ISelectorBuscador(Of DataTable, DataRow).EstablecerIndexOrdenacion
        Me.mSelector.EstablecerIndexOrdenacion(index)
    End Sub
    Public Sub EnlaceDatos(ByVal sFrom As String, ByVal sSelect As String, Optional ByVal sWHERE As String = "", Optional ByVal sORDER_BY As String = "", Optional ByVal xMaxIndex As Integer = 0) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        Dim zT As zTableAdapter
        Dim Dt As DataTable

        zT = New zTableAdapter()
        Dt = New DataTable()
        ' The select list is translated for the FROM source before the query runs, and the table
        ' is named after that source.
        sSelect = Traducs.Traducs_SQL.SQL_TraducCols(sFrom, sSelect)
        Dt.TableName = sFrom
        zT.Fill(Dt, sSelect, sFrom, sWHERE, sORDER_BY, False, True, "")

        Me.EnlaceDatos(Dt, xMaxIndex)
    End Sub
    Public Sub EnlaceDatos(Dt As DataTable) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        ' Uses 0 as the maximum index, the same default as the optional parameter of the string
        ' overload.
        Me.EnlaceDatos(Dt, 0)
    End Sub
    Public Sub EnlaceDatos(Dt As DataTable, xMaxIndex As Integer) Implements ISelectorBuscador(Of DataTable, DataRow).EnlaceDatos
        Me.mSelector.EnlaceDatos(Dt, xMaxIndex)
    End Sub

    Public Function ShowDialog() As DialogResult Implements ISelectorBuscador(Of DataTable, DataRow).ShowDialog
        Return Me.mSelector.ShowDialog
    End Function

    Public Function ShowDialog(owner As IWin32Window) As DialogResult Implements ISelectorBuscador(Of DataTable, DataRow).ShowDialog
        Return Me.mSelector.ShowDialog(owner)
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The flag makes repeated Dispose calls harmless: the inner selector is disposed at most
        ' once, and only when disposing is True.
        If Not Me.disposedValue Then
            If disposing Then
                Me.mSelector.Dispose()
            End If
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub
#End Region


End Class
