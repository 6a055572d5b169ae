' Declares an invoice header, with id, series, tax id, year, terminal, user, state, notes, paid
' flag, server details and date, and its line item type.
Imports CapaUtil.clsUtiles

Public Class InvoiceHeader

#Region "Variables Privadas"

    Private invoiceId As Integer
    Private series As String
    Private taxId As String

    Private fiscalYear As Integer

    Private terminalId As Integer

    Private userName As String

    Private state As Integer
    Private notes As String

    Private isPaid As Boolean

    Private serverName As String
    Private serverAddress As String

    ''' <summary>
    ''' Nothing until assigned; each entry is an InvoiceItem2 with code, description, date and
    ''' concept.
    ''' </summary>
    Private items As List(Of InvoiceItem2)

    Private invoiceDate As Date

#End Region

#Region "Propiedades Publicas"

    Public Property Number() As String
    Public Property Customer() As String


#End Region


End Class


Public Class InvoiceItem2
    Private code As String
    Private description As String

    Private itemDate As DateTime

#Region "Propiedades Publicas"
    Public Property Concept() As String
#End Region

End Class
