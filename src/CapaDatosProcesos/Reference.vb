' Two completion event-argument classes with the same pattern, but typed to the response format of
' the wsdev namespace instead of ws. Each stores the results array with the error, cancellation
' flag and user state. Its property checks for failure or cancellation before casting the first
' result.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DevPurchaseTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The base constructor records exception, cancelled and userState; this class keeps only the
    ''' results array itself.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property DevPurchaseTransaction() As CapaDatosProcesos.com.posibilidadespomo.wsdev.purchaseTransactionRespondeFormat
        Get
            ' Throws here when the call failed or was cancelled, so callers should check Error or
            ' Cancelled before reading.
            Me.RaiseExceptionIfNecessary
            ' The value must be a wsdev response; one from the ws namespace would fail this cast.
            Return CType(Me.results(0),CapaDatosProcesos.com.posibilidadespomo.wsdev.purchaseTransactionRespondeFormat)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DevPurchaseTransactionResultEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property DevPurchaseTransactionResult() As CapaDatosProcesos.com.posibilidadespomo.wsdev.purchaseTransactionRespondeFormat
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads element 0 only, after the same failure check.
            Return CType(Me.results(0),CapaDatosProcesos.com.posibilidadespomo.wsdev.purchaseTransactionRespondeFormat)
        End Get
    End Property
End Class
