' A payment route whose IsPresent and IsReady always return False and whose ParentForm setter
' discards the form it is given, so the route never reports itself usable.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports Newtonsoft.Json

Public Class DefaultPeripheral
    Inherits PaymentRoute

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

    Public Overrides WriteOnly Property ParentForm As Form
        Set(value As Form)
        End Set
    End Property

End Class
