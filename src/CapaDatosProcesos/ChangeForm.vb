' Declares private state for ChangeForm: a two-level alert enum, flags, decimal amounts, a
' WithEvents timer and a parameterless callback delegate.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Gestion
Imports ControlFiscal.UserInterface
Imports CapaDatos_Stocks
Imports CapaRecursos

Public Class ChangeForm

    ''' <summary>
    ''' Values are explicit, so Warning casts to 0 and Error to 1.
    ''' </summary>
    Private Enum AlertState
        Warning = 0
        [Error] = 1
    End Enum

    Private isProcessing As Boolean

    Private amountToChange As Decimal

    Private operationId As String

    Private operationDescription As String

    Private isCancelled As Boolean

    Private enteredTotal As Decimal

    Private changeTotal As Decimal

    ''' <summary>
    ''' WithEvents lets methods in this class handle the timer's events through Handles clauses.
    ''' </summary>
    Private WithEvents DrawerTimer As System.Windows.Forms.Timer

    Private pendingAmount As Decimal

    Private dispensedAmount As Decimal


#Region " DELEGADOS "
    Private Delegate Sub ChangeCallback()
#End Region


    ''' <summary>
    ''' Stays Nothing until a matching Sub is assigned, so invoking it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Private currentCallback As ChangeCallback

End Class
