Imports CapaUtil
Imports CapaRecursos

Partial Public Class CardBalanceForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Color is a structure, so these four fields hold Color.Empty rather than Nothing until they
    ''' are assigned.
    ''' </summary>
    Private normalBackColor As System.Drawing.Color
    Private normalForeColor As System.Drawing.Color
    Private blockedBackColor As System.Drawing.Color
    Private blockedForeColor As System.Drawing.Color

    ''' <summary>
    ''' Decimal keeps base-10 fractions exact. Each Decimal field starts at zero until it is set.
    ''' </summary>
    Private cardBalance As Decimal

    Private availablePoints As Decimal
    Private pointsAmount As Decimal
    Private pointValue As Decimal
    ''' <summary>
    ''' Both flags start as False until they are assigned.
    ''' </summary>
    Private isBlocked As Boolean
    Private isAnonymous As Boolean

    Private selectionDate As Date
    ''' <summary>
    ''' String fields start as Nothing until they are assigned.
    ''' </summary>
    Private customerCode As String

    Private accumulatedAmount As Decimal
    Private redeemedAmount As Decimal
    Private remainingAmount As Decimal
    Private customerName As String
    Private cardNumber As String

    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Private printRequested As Boolean

    Private sessionKey As String
    Private sessionValue As String

End Class
