' Declares the state of a form class: a decimal amount, a read code with its parser, code and name
' text, a last date, and a device session whose events the class can handle.
Imports System.ServiceModel
Imports CapaDatos.Clientes
Imports CapaDatos.Trabajadores
Imports CapaDatos.TpvVentas
Imports CapaDatos.zGlobal
Imports ControlFiscal
Imports System.Data.SqlClient
Imports CapaDatos_Gestion.DataBases
Imports CapaDatos.Empresa
Imports CapaDatos_Stocks.Stocks
Imports AlvaLio


Partial Public Class EmployeeCreditForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private currentAmount As Decimal
    Private readCode As String
    Private codeParser As TicketCodeParser
    Private codeText As String
    Private nameText As String
    Private lastDate As Date
    ''' <summary>
    ''' WithEvents lets this class's methods handle the session's events through Handles clauses,
    ''' and assigning a new instance moves those handlers to it.
    ''' </summary>
    Private WithEvents readerSession As DeviceSession2
End Class
