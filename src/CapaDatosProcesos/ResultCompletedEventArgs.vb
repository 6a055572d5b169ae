' Groups the data-layer types: socket and worker-thread classes holding connection and receive
' state, two abstract display-size records over PosDeviceBase, a SOAP client built on
' SoapHttpClientProtocol, and the XML data types it exchanges. In the nested namespace, every
' value-type property has a matching Specified flag that tells XmlSerializer whether the element
' is written, and is set when the element is read. String properties are marked IsNullable, so a
' Nothing string goes out as an explicit nil element rather than being dropped. An asynchronous
' SOAP reply comes back as a completion event-args object that holds the raw results array. Its
' Result getter first rethrows any failure or cancellation, then casts the first slot to
' ResultType.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class ServiceHolder

    ''' <summary>
    ''' WithEvents lets this class handle ServerChannel events with Handles clauses. Assigning a new
    ''' object here detaches those handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Private WithEvents Channel As ServerChannel

End Class


''' <summary>
''' Holds the state of a receive loop: a worker thread, a text buffer, the time of the last receipt,
''' and two flags. It reports to listeners through three events.
''' </summary>
Public Class ReceiveWorker

    ''' <summary>
    ''' Evaluates to 300000. A Public Const is copied into the calling code when that code is
    ''' compiled, so changing the value needs the callers rebuilt too.
    ''' </summary>
    Public Const ReadTimeout As Integer = 5 * 60000

    ''' <summary>
    ''' Declared WithEvents so PackageImporter events can be handled here by Handles clauses.
    ''' Replacing the instance moves those handlers to the new object.
    ''' </summary>
    Private WithEvents Importer As PackageImporter

    Private active As Boolean
    ''' <summary>
    ''' Starts as Nothing, so it must be assigned a StringBuilder before any Append or ToString.
    ''' </summary>
    Private buffer As StringBuilder
    Private workerThread As Thread
    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so before the first assignment it compares earlier
    ''' than any real receipt time.
    ''' </summary>
    Private lastReceived As Date
    Private stopRequested As Boolean

    ''' <summary>
    ''' LineReceived and ErrorOccurred pass a single string to their handlers, while Connected
    ''' passes nothing. VB allows these events to be declared above the delegate types they use.
    ''' </summary>
    Public Event LineReceived As LineReceivedHandler
    Public Event ErrorOccurred As ErrorHandler
    Public Event Connected As ConnectedHandler

    Public Delegate Sub LineReceivedHandler(ByVal message As String)
    Public Delegate Sub ErrorHandler(ByVal message As String)
    Public Delegate Sub ConnectedHandler()

End Class

''' <summary>
''' Pairs a PackageImporter with a worker thread and a running flag. Completed carries no arguments,
''' so a listener must read any outcome from somewhere other than the event.
''' </summary>
Public Class MessagePoller

    Private importer As PackageImporter
    Private workerThread As Thread
    Private running As Boolean

    Public Event Completed As CompletedHandler

    Public Delegate Sub CompletedHandler()

End Class

''' <summary>
''' Keeps a TcpClient with its stream, the endpoint as a separate host and port, a connected flag,
''' and the last text sent, received and failed. Incoming text is announced through MessageReceived.
''' </summary>
Public Class TcpLink

    ''' <summary>
    ''' Typed as the base Stream, so it can hold the client's network stream or any stream layered
    ''' over it.
    ''' </summary>
    Private netStream As Stream
    Private client As TcpClient
    Private received As String
    Private isConnected As Boolean
    ''' <summary>
    ''' Stored apart from the client, so the endpoint stays readable even while client is Nothing.
    ''' </summary>
    Private host As String
    Private port As Integer
    Private lastSent As String
    Private lastError As String

    Public Event MessageReceived As MessageHandler

    Public Delegate Sub MessageHandler(ByVal message As String)

End Class


''' <summary>
''' Setters store values exactly as given, with no range check. Setting DisplayColumns or
''' DisplayRows does not change LastUpdate, so callers must set it themselves. It holds only the
''' display size and time of a device, none of its other members, so it stays abstract.
''' </summary>
Public MustInherit Class SequenceRecord
    Inherits PosDeviceBase

    ''' <summary>
    ''' Until the setters run, both counts read 0 and the time reads Date.MinValue.
    ''' </summary>
    Private columnCount As Integer
    Private rowCount As Integer
    Private lastUpdateTime As Date

    Public Overrides Property DisplayColumns As Integer
        Get
            Return columnCount
        End Get
        Set(ByVal value As Integer)
            columnCount = value
        End Set
    End Property

    Public Overrides Property DisplayRows As Integer
        Get
            Return rowCount
        End Get
        Set(ByVal value As Integer)
            rowCount = value
        End Set
    End Property

    Public Overrides Property LastUpdate As Date
        Get
            Return lastUpdateTime
        End Get
        Set(ByVal value As Date)
            lastUpdateTime = value
        End Set
    End Property

End Class


''' <summary>
''' Same shape as SequenceRecord: plain backing fields behind the three PosDeviceBase overrides,
''' with no checks. Because the two classes keep separate fields, a change to one does not reach the
''' other.
''' </summary>
Public MustInherit Class SequenceLog
    Inherits PosDeviceBase

    ''' <summary>
    ''' Defaults are 0 for both counts and Date.MinValue for the time. A derived class sees these
    ''' values until something assigns the properties.
    ''' </summary>
    Private columnCount As Integer
    Private rowCount As Integer
    Private lastUpdateTime As Date

    Public Overrides Property DisplayColumns As Integer
        Get
            Return columnCount
        End Get
        Set(ByVal value As Integer)
            columnCount = value
        End Set
    End Property

    Public Overrides Property DisplayRows As Integer
        Get
            Return rowCount
        End Get
        Set(ByVal value As Integer)
            rowCount = value
        End Set
    End Property

    ''' <summary>
    ''' Reads back exactly what was last set. Nothing here stamps the current time when
    ''' DisplayColumns or DisplayRows changes.
    ''' </summary>
    Public Overrides Property LastUpdate As Date
        Get
            Return lastUpdateTime
        End Get
        Set(ByVal value As Date)
            lastUpdateTime = value
        End Set
    End Property

End Class


''' <summary>
''' SOAP client over SoapHttpClientProtocol. The binding name and namespace in
''' WebServiceBindingAttribute must match the service description for the messages to line up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IPOService", [Namespace]:="http://tempuri.org/")>  _
Public Class PoServiceClient
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' SendOrPostCallback is the delegate type that SoapHttpClientProtocol.InvokeAsync takes to
    ''' report that an asynchronous call has finished.
    ''' </summary>
    Private resultOperationCompleted As System.Threading.SendOrPostCallback
    Private invoiceOperationCompleted As System.Threading.SendOrPostCallback
    Private useDefaultCredentialsSetExplicitly As Boolean

    ''' <summary>
    ''' Raised when the asynchronous operations complete. Handlers receive completion arguments
    ''' whose Result getter rethrows any error before giving back a value.
    ''' </summary>
    Public Event ResultCompleted As ResultCompletedEventHandler
    Public Event InvoiceCompleted As InvoiceCompletedEventHandler

End Class


Namespace wsnomasticketsazure

    ''' <summary>
    ''' XmlTypeAttribute sets the namespace the serializer expects for this type. Elements that
    ''' arrive under a different namespace are not matched, and the properties keep their defaults.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/NoMasTickets.Ws.Data.DTO")>  _
    Public Class Product
        Inherits Object

        Private amountField As Decimal

        ''' <summary>
        ''' Decimal cannot be Nothing, so this flag separates an absent Amount from a sent zero. It
        ''' is False by default, which means Amount is left out of the request until the flag is
        ''' set.
        ''' </summary>
        Private amountFieldSpecified As Boolean

        Private descriptionField As String

        ''' <summary>
        ''' Nullable plus a Specified flag gives three states. With the flag False the element is
        ''' omitted. With the flag True and a value of Nothing, a nil element is sent. With the flag
        ''' True and a number, the number is sent.
        ''' </summary>
        Private discountField As System.Nullable(Of Decimal)

        Private discountFieldSpecified As Boolean

        Private nameField As String

        Private productCodeField As String

        Private serialNumberField As String

        Private taxField As Decimal

        Private taxFieldSpecified As Boolean

        Private unitPriceField As Decimal

        Private unitPriceFieldSpecified As Boolean

        Private warrantyExpiryDateField As System.Nullable(Of Date)

        Private warrantyExpiryDateFieldSpecified As Boolean

        ''' <summary>
        ''' Example: if Amount is set to 12.5 while AmountSpecified stays False, no Amount element
        ''' is written and the service sees no amount at all. Set both.
        ''' </summary>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element. XmlSerializer recognizes the
        ''' flag by its name, Amount plus Specified, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=True writes a Nothing description as an element marked nil rather than
        ''' dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Discount() As System.Nullable(Of Decimal)
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DiscountSpecified() As Boolean
            Get
                Return Me.discountFieldSpecified
            End Get
            Set
                Me.discountFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property SerialNumber() As String
            Get
                Return Me.serialNumberField
            End Get
            Set
                Me.serialNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as Amount: Tax is written only while TaxSpecified is True. On reading, a
        ''' missing element leaves Tax at 0 with TaxSpecified False.
        ''' </summary>
        Public Property Tax() As Decimal
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxSpecified() As Boolean
            Get
                Return Me.taxFieldSpecified
            End Get
            Set
                Me.taxFieldSpecified = value
            End Set
        End Property

        Public Property UnitPrice() As Decimal
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitPriceSpecified() As Boolean
            Get
                Return Me.unitPriceFieldSpecified
            End Get
            Set
                Me.unitPriceFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing date sent with WarrantyExpiryDateSpecified True goes out as nil. With the flag
        ''' False, the element is not written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property WarrantyExpiryDate() As System.Nullable(Of Date)
            Get
                Return Me.warrantyExpiryDateField
            End Get
            Set
                Me.warrantyExpiryDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property WarrantyExpiryDateSpecified() As Boolean
            Get
                Return Me.warrantyExpiryDateFieldSpecified
            End Get
            Set
                Me.warrantyExpiryDateFieldSpecified = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Reply status from the service. It has a text description and a boolean outcome and code, and
    ''' the two value fields each carry a Specified flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/NoMasTickets.Ws")>  _
    Public Class ResultType
        Inherits Object

        Private descriptionField As String

        Private resultField As Boolean

        Private resultFieldSpecified As Boolean

        Private resultCodeField As Integer

        Private resultCodeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' If the reply has no Result element, this reads False and ResultSpecified stays False.
        ''' Check ResultSpecified before treating False as a real outcome.
        ''' </summary>
        Public Property Result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultSpecified() As Boolean
            Get
                Return Me.resultFieldSpecified
            End Get
            Set
                Me.resultFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A missing code reads as 0 with ResultCodeSpecified False, so a 0 only counts as a real
        ''' code when the flag is True.
        ''' </summary>
        Public Property ResultCode() As Integer
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResultCodeSpecified() As Boolean
            Get
                Return Me.resultCodeFieldSpecified
            End Get
            Set
                Me.resultCodeFieldSpecified = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Invoice header data: address lines, company id, name, serial number and a date. Only the
    ''' date has a Specified flag.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/NoMasTickets.Common.Models")>  _
    Public Class Invoice
        Inherits Object

        Private addressField As String

        Private address2Field As String

        Private address3Field As String

        Private companyIdField As String

        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Private nameField As String

        Private serialNumberField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Address3() As String
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property CompanyId() As String
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because Date is a VB keyword. The element is still named Date,
        ''' and it is written only while DateSpecified is True.
        ''' </summary>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property SerialNumber() As String
            Get
                Return Me.serialNumberField
            End Get
            Set
                Me.serialNumberField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Payment record. AmountPaid and MethodId depend on their Specified flags, and the other
    ''' members are nullable strings.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/NoMasTickets.Common.Models")>  _
    Public Class TicketPayment
        Inherits Object

        Private amountPaidField As Decimal

        Private amountPaidFieldSpecified As Boolean

        Private methodField As String

        Private methodIdField As Integer

        Private methodIdFieldSpecified As Boolean

        Private paymentIdField As String

        Private creditCardLastNumbersField As String

        Private creditCardNameField As String

        Private creditCardTypeField As String

        Public Property AmountPaid() As Decimal
            Get
                Return Me.amountPaidField
            End Get
            Set
                Me.amountPaidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountPaidSpecified() As Boolean
            Get
                Return Me.amountPaidFieldSpecified
            End Get
            Set
                Me.amountPaidFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property Method() As String
            Get
                Return Me.methodField
            End Get
            Set
                Me.methodField = value
            End Set
        End Property

        ''' <summary>
        ''' Left out of the request unless MethodIdSpecified is True. When it is omitted, the
        ''' service does not get even the default 0.
        ''' </summary>
        Public Property MethodId() As Integer
            Get
                Return Me.methodIdField
            End Get
            Set
                Me.methodIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MethodIdSpecified() As Boolean
            Get
                Return Me.methodIdFieldSpecified
            End Get
            Set
                Me.methodIdFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property PaymentId() As String
            Get
                Return Me.paymentIdField
            End Get
            Set
                Me.paymentIdField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer uses the property name as the element name, so the lowercase first letter
        ''' is part of the wire format. Changing the case changes the XML that is sent and read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property creditCardLastNumbers() As String
            Get
                Return Me.creditCardLastNumbersField
            End Get
            Set
                Me.creditCardLastNumbersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property creditCardName() As String
            Get
                Return Me.creditCardNameField
            End Get
            Set
                Me.creditCardNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
        Public Property creditCardType() As String
            Get
                Return Me.creditCardTypeField
            End Get
            Set
                Me.creditCardTypeField = value
            End Set
        End Property

    End Class

End Namespace


''' <summary>
''' Completion arguments for an asynchronous call that returns a ResultType. Error, Cancelled and
''' UserState come from AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResultCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can build one. The results array is kept as passed,
    ''' and the first slot is read later by Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' RaiseExceptionIfNecessary throws an InvalidOperationException if the call was cancelled, or
    ''' a TargetInvocationException wrapping Error if the call failed. Only after those checks is
    ''' results(0) cast. If that slot holds Nothing, the getter returns Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As CapaDatosProcesos.wsnomasticketsazure.ResultType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CapaDatosProcesos.wsnomasticketsazure.ResultType)
        End Get
    End Property

End Class

''' <summary>
''' Same shape as ResultCompletedEventArgs. A separate class lets another completion event carry its
''' own argument type while still handing back a ResultType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BatchResultCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Reading Result on a failed or cancelled call throws rather than returning. Check Error and
    ''' Cancelled first if an exception is unwanted.
    ''' </summary>
    Public ReadOnly Property Result() As CapaDatosProcesos.wsnomasticketsazure.ResultType
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CapaDatosProcesos.wsnomasticketsazure.ResultType)
        End Get
    End Property

End Class
