' Carries the outcome of asynchronous SOAP web-service operations back to the caller, one
' event-argument class per operation. Every class follows the same pattern. Its Friend constructor
' takes the raw results array together with the exception, cancellation flag and user state, and
' passes the last three to AsyncCompletedEventArgs. Its Result property then checks that recorded
' state before casting element 0 to the operation's response type. The only shared state is the
' array reference each instance keeps. The intended order is to construct once and then read Error
' or Cancelled, or Result, which throws rather than returns when the call failed or was cancelled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.glory.fcc.service
    
    ''' <summary>
    ''' Completion data for the ChangeCancel operation; the attributes only steer the debugger
    ''' (stepping skips this code) and the designer, not behaviour.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeCancelOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array passed to the constructor by reference, not a copy, so any later change
        ''' made through another reference to that array is seen by Result; only index 0 is ever
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these arguments; exception, cancelled
        ''' and userState are forwarded untouched and surface as the inherited Error, Cancelled and
        ''' UserState properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Calling the base constructor first sets up the failure and cancellation state that
            ' RaiseExceptionIfNecessary inspects later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChangeCancelResponseType
            Get
                ' The base check tests Error before Cancelled: a non-null Error raises
                ' TargetInvocationException with Error as its InnerException, otherwise Cancelled
                ' = True raises InvalidOperationException; only when both are clear does execution
                ' reach the array access.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this CType is a runtime conversion from Object: an
                ' element of another type raises InvalidCastException, a Nothing element yields
                ' Nothing, a Nothing array raises NullReferenceException and an empty array raises
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),ChangeCancelResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartCashinOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same sharing rule as the other results fields: the caller's array itself is kept, and
        ''' Result reads only its first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments arrive in the order results, exception, cancelled, userState; the last
        ''' three are not stored here but in the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartCashinResponseType
            Get
                ' Must run before the index: when the call failed, results may be Nothing or
                ' empty, and this line turns that case into the recorded error instead of an index
                ' fault.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {x} with x a StartCashinResponseType gives back x; results =
                ' {} with no error and no cancellation fails here with IndexOutOfRangeException.
                Return CType(Me.results(0),StartCashinResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EndCashinOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response payload array for EndCashin; element 0 is expected to hold an
        ''' EndCashinResponseType.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the array is kept by this class; error, cancellation and user state live in
        ''' AsyncCompletedEventArgs and are read through its properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EndCashinResponseType
            Get
                ' A caller that wants to avoid exceptions can test Error and Cancelled first,
                ' since reading Result with either set always throws here.
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only when element 0 is an EndCashinResponseType or Nothing;
                ' any other runtime type raises InvalidCastException.
                Return CType(Me.results(0),EndCashinResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CashinCancelOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stored unchanged; no length check is made at construction, so a short or missing array
        ''' is only noticed when Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is handed back unchanged as UserState, letting a handler tell
        ''' apart several outstanding CashinCancel calls.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CashinCancelResponseType
            Get
                ' Cancellation is checked only after Error, so a call both cancelled and failed
                ' reports the TargetInvocationException rather than InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0 only; any extra elements in the array are ignored.
                Return CType(Me.results(0),CashinCancelResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CashoutOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for Cashout; the reference is shared with whoever built this object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction does no validation of any argument; faults surface later, in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CashoutResponseType
            Get
                ' Guard step: with Error = Nothing and Cancelled = False it returns silently and
                ' the cast below runs.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 converted to CashoutResponseType; a Nothing element comes back
                ' as Nothing without error.
                Return CType(Me.results(0),CashoutResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InventoryOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as given; Result reads position 0 of this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, Cancelled and UserState are fixed once here and cannot be changed afterwards
        ''' through this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As InventoryResponseType
            Get
                ' Throws before any index is touched when the Inventory call recorded an error or
                ' a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Example: with results = {inv} and inv an InventoryResponseType, Result returns
                ' inv itself, not a copy.
                Return CType(Me.results(0),InventoryResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for the Reset outcome; the constructor accepts Nothing here as well.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-argument shape as every class in this namespace, so one completion routine can
        ''' build any of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResetResponseType
            Get
                ' Error takes precedence over Cancelled, so the exception seen by the caller
                ' follows the same order as in the other classes.
                Me.RaiseExceptionIfNecessary
                ' Fails with NullReferenceException when the array is Nothing and no error was
                ' recorded.
                Return CType(Me.results(0),ResetResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CollectOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for the Collect operation; only the first element matters to Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend visibility keeps construction inside this assembly; callers outside only read the
        ''' object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CollectResponseType
            Get
                ' Reading Result after a failed call throws every time, so repeated reads give the
                ' same exception type.
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion: element 0 must be a CollectResponseType or Nothing,
                ' otherwise InvalidCastException.
                Return CType(Me.results(0),CollectResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CounterClearOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares the caller's array; Result reads slot 0 from it when called, not when the object
        ''' is built.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag given here decides whether Result throws InvalidOperationException,
        ''' unless an exception is also passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CounterClearResponseType
            Get
                ' Ensures Result never hands back a value from a call that ended with an error or
                ' a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} with no error returns Nothing; results = {} raises
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),CounterClearResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterEventOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for RegisterEvent; length and content are not checked when it is stored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing a non-null exception makes every later Result read throw, whatever the array
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RegisterEventResponseType
            Get
                ' Thrown TargetInvocationException keeps the original failure as InnerException,
                ' so handlers should inspect that for the cause.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to RegisterEventResponseType at run time, as Option Strict
                ' Off allows without a compile-time check.
                Return CType(Me.results(0),RegisterEventResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnRegisterEventOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array reference for UnRegisterEvent, taken as is.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores the three status values; only results is kept in this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnRegisterEventResponseType
            Get
                ' Runs on every read of Result, not just the first; nothing is cached.
                Me.RaiseExceptionIfNecessary
                ' Because nothing is cached, a changed element 0 in the shared array is what a
                ' later read returns.
                Return CType(Me.results(0),UnRegisterEventResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EventNotificationStatusOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for EventNotificationStatus; index 0 holds the payload.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No defaults are applied: Nothing for exception with False for cancelled marks a
        ''' successful call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventNotificationStatusResponseType
            Get
                ' With exception = Nothing and cancelled = False this check passes and the payload
                ' is read below.
                Me.RaiseExceptionIfNecessary
                ' Mismatched element types fail here with InvalidCastException rather than at
                ' construction.
                Return CType(Me.results(0),EventNotificationStatusResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginUserOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Payload array for LoginUser, kept by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Identical forwarding to the base class as in the other classes; only the Result type
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LoginUserResponseType
            Get
                ' Error is tested first, then Cancelled, before element 0 is read.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {resp} with resp a LoginUserResponseType returns resp;
                ' results = Nothing with no error raises NullReferenceException.
                Return CType(Me.results(0),LoginUserResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LogoutUserOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for LogoutUser; stored, never copied or resized by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is returned unchanged through UserState and is not otherwise used here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogoutUserResponseType
            Get
                ' Cancelled with no Error leads to InvalidOperationException from this call.
                Me.RaiseExceptionIfNecessary
                ' Reads the first array element and converts it to LogoutUserResponseType.
                Return CType(Me.results(0),LogoutUserResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RomVersionOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for RomVersion; only position 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated here, so empty or Nothing arrays are accepted and only fail on
        ''' reading Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RomVersionResponseType
            Get
                ' Prevents a cancelled or failed call from reaching the index and cast below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing; a wrongly typed element raises
                ' InvalidCastException.
                Return CType(Me.results(0),RomVersionResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartDownloadOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' StartDownload results, held by reference exactly as passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base and keeps only results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartDownloadResponseType
            Get
                ' TargetInvocationException wrapping Error comes first; InvalidOperationException
                ' applies only when Error is Nothing and Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' Example: with an error recorded, results = Nothing never causes
                ' NullReferenceException, because the line above has already thrown.
                Return CType(Me.results(0),StartDownloadResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartLogreadOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for StartLogread; element 0 is the response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; code outside the assembly cannot create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartLogreadResponseType
            Get
                ' Checks the recorded outcome on every read, so a handler may safely test Error
                ' first and only read Result on success.
                Me.RaiseExceptionIfNecessary
                ' Casts at run time; an empty array with no error raises IndexOutOfRangeException
                ' here.
                Return CType(Me.results(0),StartLogreadResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateManualDepositTotalOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results for UpdateManualDepositTotal, shared with the creator.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same argument order applies across all classes here: results, exception, cancelled,
        ''' userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateManualDepositTotalResponseType
            Get
                ' Throws before the payload is touched if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as UpdateManualDepositTotalResponseType, or Nothing when that
                ' element is Nothing.
                Return CType(Me.results(0),UpdateManualDepositTotalResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RefreshSalesTotalOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' RefreshSalesTotal result array; only its first slot is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A True cancelled flag with Nothing for exception makes Result throw
        ''' InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RefreshSalesTotalResponseType
            Get
                ' Order of checks: Error, then Cancelled, then the payload.
                Me.RaiseExceptionIfNecessary
                ' Any element type other than RefreshSalesTotalResponseType (and not Nothing)
                ' raises InvalidCastException.
                Return CType(Me.results(0),RefreshSalesTotalResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReturnCashOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ReturnCash results, stored without copying.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards status to AsyncCompletedEventArgs, which exposes it read-only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReturnCashResponseType
            Get
                ' A non-null Error is rethrown wrapped in TargetInvocationException, so the
                ' original is found in InnerException.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {a, b} returns a cast to ReturnCashResponseType; b is never
                ' read.
                Return CType(Me.results(0),ReturnCashResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EnableDenomOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' EnableDenom result array; slot 0 carries the response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked when constructing; failures show only in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EnableDenomResponseType
            Get
                ' Guard against reading a payload from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 with CType; Nothing stays Nothing.
                Return CType(Me.results(0),EnableDenomResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DisableDenomOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' DisableDenom results, kept by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status arguments are fixed at construction and are read only through the base
        ''' properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DisableDenomResponseType
            Get
                ' Runs each time Result is read; the outcome is not stored between reads.
                Me.RaiseExceptionIfNecessary
                ' An empty array on a successful call fails here with IndexOutOfRangeException.
                Return CType(Me.results(0),DisableDenomResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PowerControlOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' PowerControl result array; only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same pattern as the other classes; only the Result type changes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PowerControlResponseType
            Get
                ' Cancelled alone raises InvalidOperationException; Error, if present, wins.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as PowerControlResponseType, or throws
                ' InvalidCastException when it is of another type.
                Return CType(Me.results(0),PowerControlResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AdjustTimeOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' AdjustTime results, shared with the caller's array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes through unchanged to the base UserState property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AdjustTimeResponseType
            Get
                ' Stops Result from indexing an array that may be Nothing after a failure.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing}, no error, not cancelled: Result returns Nothing.
                Return CType(Me.results(0),AdjustTimeResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartReplenishmentFromEntranceOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array for StartReplenishmentFromEntrance; element 0 is the payload.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only results is stored locally; the rest goes to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartReplenishmentFromEntranceResponseType
            Get
                ' Throws on a recorded error or cancellation before any array access.
                Me.RaiseExceptionIfNecessary
                ' Runtime cast of element 0 to StartReplenishmentFromEntranceResponseType.
                Return CType(Me.results(0),StartReplenishmentFromEntranceResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EndReplenishmentFromEntranceOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' EndReplenishmentFromEntrance results, held by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access limits creation to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EndReplenishmentFromEntranceResponseType
            Get
                ' Error is checked before Cancelled, as in every class here.
                Me.RaiseExceptionIfNecessary
                ' A Nothing array on a successful call raises NullReferenceException at this line.
                Return CType(Me.results(0),EndReplenishmentFromEntranceResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReplenishmentFromEntranceCancelOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' ReplenishmentFromEntranceCancel result array; slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing for exception with False for cancelled means Result will attempt the cast.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReplenishmentFromEntranceCancelResponseType
            Get
                ' Guard step shared by all Result getters in this namespace.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as ReplenishmentFromEntranceCancelResponseType or Nothing.
                Return CType(Me.results(0),ReplenishmentFromEntranceCancelResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StartReplenishmentFromCassetteOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' StartReplenishmentFromCassette results, kept without copying.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes status to the base; no extra state is added.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartReplenishmentFromCassetteResponseType
            Get
                ' Failed or cancelled calls throw here, never reaching the cast.
                Me.RaiseExceptionIfNecessary
                ' Wrong runtime type in element 0 raises InvalidCastException.
                Return CType(Me.results(0),StartReplenishmentFromCassetteResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EndReplenishmentFromCassetteOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' EndReplenishmentFromCassette result array; only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation; an empty array is accepted and fails later in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EndReplenishmentFromCassetteResponseType
            Get
                ' TargetInvocationException for a recorded error, InvalidOperationException for
                ' cancellation alone.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {} with no error raises IndexOutOfRangeException; results =
                ' {r} returns r.
                Return CType(Me.results(0),EndReplenishmentFromCassetteResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LockUnitOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' LockUnit results, shared by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments go in the order results, exception, cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LockUnitResponseType
            Get
                ' Checked on each read; nothing is remembered between calls.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to LockUnitResponseType at run time.
                Return CType(Me.results(0),LockUnitResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnLockUnitOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UnLockUnit result array; slot 0 is the response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only results is kept here; the base holds the status values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnLockUnitResponseType
            Get
                ' Throws before indexing when Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing element and otherwise the cast value.
                Return CType(Me.results(0),UnLockUnitResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OpenExitCoverOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' OpenExitCover results, stored as passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only code in this assembly builds these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OpenExitCoverResponseType
            Get
                ' Error has priority over Cancelled in the exception raised.
                Me.RaiseExceptionIfNecessary
                ' An element of another type raises InvalidCastException here.
                Return CType(Me.results(0),OpenExitCoverResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseExitCoverOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' CloseExitCover result array; only its first slot is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts Nothing for results; that case matters only if Result is read on success.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CloseExitCoverResponseType
            Get
                ' Guard that prevents reading payloads from failed or cancelled calls.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {c} with c a CloseExitCoverResponseType returns c itself.
                Return CType(Me.results(0),CloseExitCoverResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EventOfflineRecoveryOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' EventOfflineRecovery results, kept by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards exception, cancelled and userState to the base constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EventOfflineRecoveryResponseType
            Get
                ' Raises the recorded error, or the cancellation, before any array access.
                Me.RaiseExceptionIfNecessary
                ' Runtime cast of index 0; an empty array raises IndexOutOfRangeException.
                Return CType(Me.results(0),EventOfflineRecoveryResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetExchangeRateOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' SetExchangeRate result array; element 0 carries the payload.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status is fixed at construction and read through the base properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetExchangeRateResponseType
            Get
                ' Runs on every Result read, with Error tested first.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as SetExchangeRateResponseType or Nothing.
                Return CType(Me.results(0),SetExchangeRateResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateSettingFileOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdateSettingFile results, the caller's own array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument checks; problems appear only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateSettingFileResponseType
            Get
                ' Stops with TargetInvocationException or InvalidOperationException on failure or
                ' cancellation.
                Me.RaiseExceptionIfNecessary
                ' A wrongly typed element 0 raises InvalidCastException.
                Return CType(Me.results(0),UpdateSettingFileResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetRestrictionOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' SetRestriction result array; only slot 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is returned unchanged through UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetRestrictionResponseType
            Get
                ' Guard before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} returns Nothing; results = Nothing raises
                ' NullReferenceException when no error is set.
                Return CType(Me.results(0),SetRestrictionResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastResponseOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' GetLastResponse results, held by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern; only the type of Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetLastResponseResponseType
            Get
                ' Error first, then Cancelled, decides which exception is thrown.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to GetLastResponseResponseType at run time.
                Return CType(Me.results(0),GetLastResponseResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RASSpecialAPIOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' RASSpecialAPI result array; index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access; creation stays inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RASSpecialAPIResponseType
            Get
                ' Prevents a failed or cancelled call from reaching the index.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 converted, or Nothing when it is Nothing.
                Return CType(Me.results(0),RASSpecialAPIResponseType)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateDeviceCassetteSettingOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' UpdateDeviceCassetteSetting results, shared with the creator.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status values go to the base class; only the array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateDeviceCassetteSettingResponseType
            Get
                ' Throws on a recorded error or cancellation, Error taking priority.
                Me.RaiseExceptionIfNecessary
                ' Runtime cast of the first element; an empty array raises
                ' IndexOutOfRangeException and a mismatched type raises InvalidCastException.
                Return CType(Me.results(0),UpdateDeviceCassetteSettingResponseType)
            End Get
        End Property
    End Class
    
End Namespace
