' Holds a base class for fiscal entities, a routine that prints or previews a Crystal listing, and
' plain data holders. EntityBase is an abstract generic entity tied to a typed DataTable and row
' type. Subclasses supply row creation, row removal and a byte payload per row, while the base
' keeps the id, status and error message reported through IEntity. DataModels.ListadoNormal gets a
' listing from ReportFactory, fills its named parameters and then prints or displays it.
Imports CapaUtil
Imports System.Data.Common
Imports System.Data.SqlClient
Imports ControlFiscal
Imports System.Numerics
Imports BdpNetExtensions
Imports ReportUtilCRXI
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public MustInherit Class EntityBase(Of TEntity As {EntityBase(Of TEntity, TTable, TRow), New}, TTable As {DataTable, New}, TRow As DataRow)
    Implements ControlFiscal.IEntity

    Private _entityId As String
    ''' <summary>
    ''' SetStatus and SetError overwrite these fields without checks; ErrorMessage returns Nothing
    ''' until SetError is called.
    ''' </summary>
    Private _status As ControlFiscal.EntityStatus
    Private _message As String
    Protected Table As TTable
    Protected Row As TRow

    Protected MustOverride Function CreateRow(table As TTable) As TRow

    ''' <summary>
    ''' As the default property, it lets a subclass read or write a row's byte array as Me(row).
    ''' </summary>
    Default Protected MustOverride Property SerializedData(dr As TRow) As Byte()

    Protected MustOverride Sub RemoveRow(row As TRow)



    Public Function EntityID() As Object Implements ControlFiscal.IEntity.EntityID
        Return _entityId
    End Function

    Public Function Status() As ControlFiscal.EntityStatus Implements ControlFiscal.IEntity.Status
        Return _status
    End Function

    Public Function ErrorMessage() As String Implements ControlFiscal.IEntity.ErrorMessage
        Return _message
    End Function

    Public Sub SetError(sErrorMessage As String) Implements ControlFiscal.IEntity.SetError
        _message = sErrorMessage
    End Sub

    Public Sub SetStatus(Status As ControlFiscal.EntityStatus) Implements ControlFiscal.IEntity.SetStatus
        _status = Status
    End Sub
End Class

Public Class DataModels

    ''' <summary>
    ''' Prints listing Numero (ReportFactory's kind of that number) for the terminals and dates
    ''' given, without showing it where Imprimir is set; the other values go to the listing as its
    ''' parameters under their names here.
    ''' </summary>
    Public Shared Sub ListadoNormal(Numero As Integer, Origen As Object, TerminalDesde As Decimal, TerminalHasta As Decimal, FechaDesde As Date, FechaHasta As Date,
                                    Texto As String, Series As String, Imprimir As Boolean, ConUnidades As Boolean, Agrupado As Boolean, Filtro As Object, Copias As Integer,
                                    Exportacion As ReportUtilCRXI.EnumTipoFicheroExportacionCrystal)
        ' Numero is cast to ReportKind; when CreateReport returns Nothing, the sub returns
        ' silently and prints nothing.
        Dim Listado As ReportUtilCRXI.zClsListadoCrystal = ReportFactory.CreateReport(CType(Numero, ReportFactory.ReportKind))
        If Listado Is Nothing Then Return
        ' Parameters are matched by name, so these strings must equal the listing's parameter
        ' names.
        Listado.AsignarParametro("TerminalDesde", TerminalDesde)
        Listado.AsignarParametro("TerminalHasta", TerminalHasta)
        Listado.AsignarParametro("FechaDesde", FechaDesde)
        Listado.AsignarParametro("FechaHasta", FechaHasta)
        Listado.AsignarParametro("Texto", Texto)
        Listado.AsignarParametro("Series", Series)
        Listado.AsignarParametro("ConUnidades", ConUnidades)
        Listado.AsignarParametro("Agrupado", Agrupado)
        ' When Imprimir is set, the listing goes straight to the printer; otherwise it is shown
        ' through Visualizar(False).
        If Imprimir Then Listado.ImprimirSinVisualizar() Else Listado.Visualizar(False)
    End Sub

    Public Class ResultRecord
        Public Property Description As String

        Private _serialized() As Byte
        Private _hash As String
        Private _signature As String
    End Class

    Public Class InvoiceSummary
        Public Total As Decimal
        Public TaxAmount As Decimal
        Public IssueDate As Date
        Public DueDate As Date
        Public Series As String
        Public Number As String
        Public IsCancelled As Boolean
        Public IsPaid As Boolean
        Public IsSent As Boolean
        ''' <summary>
        ''' Notes is not created here, so it stays Nothing until a caller assigns a list.
        ''' </summary>
        Public Notes As List(Of String)
    End Class

    Public Class ValidationOutcome
        Public IsValid As Boolean
        Public HasWarnings As Boolean
        Public IsLocked As Boolean
        Public Reason As String
    End Class

End Class
