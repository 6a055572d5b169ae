' Two completion events and a SOAP client class derived from SoapHttpClientProtocol, together with
' two event-argument classes that carry the outcome of its asynchronous purchase operations. Each
' event-argument object receives the raw results array, any exception, the cancellation flag and
' the caller's state when it is built. Its typed property first rethrows a recorded failure or
' cancellation, then casts the first result to the response format. The client keeps one
' completion callback per operation and one flag for explicitly set default credentials.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' XmlInclude makes the serializer recognize errorGeneric as a known type for messages on this
''' binding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ModuloPomoWebservicesPortBinding", [Namespace]:="http://moduloPomo.pomo_ws/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CapaDatosProcesos.com.posibilidadespomo.ws.errorGeneric))>  _
Public Class ModuloPomoWebservicesClient
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Completion callback for the purchaseTransaction operation; stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Private purchaseTransactionOperationCompleted As System.Threading.SendOrPostCallback

    Private purchaseTransactionResultOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Starts False by default in Visual Basic.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean

    Public Event PurchaseTransactionCompleted As PurchaseTransactionCompletedEventHandler

    Public Event PurchaseTransactionResultCompleted As PurchaseTransactionResultEventHandler

End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PurchaseTransactionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The results array is stored by reference, so later changes to it by the caller show through
    ''' the property.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property PurchaseTransaction() As CapaDatosProcesos.com.posibilidadespomo.ws.purchaseTransactionRespondeFormat
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it; if Cancelled
            ' is True, it throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Only element 0 is read; a Nothing element gives Nothing, and an element of another
            ' type raises InvalidCastException.
            Return CType(Me.results(0),CapaDatosProcesos.com.posibilidadespomo.ws.purchaseTransactionRespondeFormat)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PurchaseTransactionResultEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property PurchaseTransactionResult() As CapaDatosProcesos.com.posibilidadespomo.ws.purchaseTransactionRespondeFormat
        Get
            ' This guard must precede the cast so a failed call surfaces its own exception, not a
            ' cast error on missing data.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CapaDatosProcesos.com.posibilidadespomo.ws.purchaseTransactionRespondeFormat)
        End Get
    End Property
End Class
