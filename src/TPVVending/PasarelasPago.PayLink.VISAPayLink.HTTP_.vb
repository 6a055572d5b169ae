' A payment route built for a vending terminal that keeps the terminal and the last form assigned
' through ParentForm, yet reports itself neither present nor ready whatever their state.
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports CapaDatos

Public Class CashDrawerPeripheral
    Inherits PaymentRoute


    Private ReadOnly drawer As Perifericos.HAL_CajonAutomatico
    Private ReadOnly paymentLineConfig As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasRow
    Private ReadOnly terminal As VendingTerminal


    ''' <summary>
    ''' Both properties return False unconditionally, so nothing about the terminal or the stored
    ''' form changes what this route reports.
    ''' </summary>
    Public Overrides ReadOnly Property IsPresent As Boolean
        Get
            Return False
        End Get

    End Property
    Public Overrides ReadOnly Property IsReady As Boolean
        Get
            Return False
        End Get
    End Property

    Private ownerForm As Form

    ''' <summary>
    ''' The recharge drawer of the vending terminal Owner.
    ''' </summary>
    Public Sub New(ByVal Owner As VendingTerminal)
        terminal = Owner
    End Sub

    Public Overrides WriteOnly Property ParentForm As Form
        Set(value As Form)
            ownerForm = value
        End Set
    End Property
    Private isOpen As Boolean
    Private isBusy As Boolean
End Class
