' Data contracts for a result returned by a client API and the card transaction it carries.
' ResultDTO pairs hasError and errorMessage with a nested TransactionDTO, so reading a payload
' fills the outer object and then its transaction member. Both classes serve two serializers.
' DataContractSerializer uses the DataContract and DataMember attributes and round-trips unknown
' elements through ExtensionData. The Serializable runtime formatter works on the private fields,
' where OptionalField lets a stream lack a field and NonSerialized keeps the extension data out.
' Every property is a plain get/set over its backing field.
Imports System.Runtime.Serialization
Imports System.ComponentModel

Namespace ORSeldaFenIxverention

    ''' <summary>
    ''' Name and Namespace fix the XML element name and namespace that DataContractSerializer reads
    ''' and writes. They must match the payload exactly, or the XML will not map onto this type.
    ''' DebuggerStepThrough makes the debugger step over these trivial accessors.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"),
     DataContract(Name:="ResultDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ORSeldaFenCommon")>
    Public Class ResultDTO
        Implements IExtensibleDataObject, INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this field out of runtime (formatter) serialization. Extension data
        ''' therefore survives only the DataContractSerializer path.
        ''' </summary>
        <System.NonSerialized()>
        Private extensionDataField As ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a serialized stream without this field still deserialize; the field
        ''' then stays Nothing.
        ''' </summary>
        <OptionalField()>
        Private errorMessageField As String

        ''' <summary>
        ''' If the stream lacks this field it reads as False, the same as "no error".
        ''' </summary>
        <OptionalField()>
        Private hasErrorField As Boolean

        ''' <summary>
        ''' Nothing after deserialization when the payload had no transaction element.
        ''' </summary>
        <OptionalField()>
        Private transactionField As TransactionDTO

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' On read, DataContractSerializer stores here any elements that match no DataMember. On
        ''' write it emits them again, so data this class does not model passes through unchanged.
        ''' </summary>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' A DataMember without Name uses the property name, case included, as the element name, so
        ''' renaming the property changes the wire format. IsRequired is not set, so an absent
        ''' element leaves the field at its default.
        ''' </summary>
        <DataMember()>
        Public Property errorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' hasError and errorMessage are separate members that nothing here keeps consistent; each
        ''' holds exactly what the sender put in the payload.
        ''' </summary>
        <DataMember()>
        Public Property hasError() As Boolean
            Get
                Return Me.hasErrorField
            End Get
            Set(ByVal value As Boolean)
                Me.hasErrorField = value
            End Set
        End Property

        ''' <summary>
        ''' The nested object is serialized as a child element under its own DataContract name and
        ''' namespace.
        ''' </summary>
        <DataMember()>
        Public Property transaction() As TransactionDTO
            Get
                Return Me.transactionField
            End Get
            Set(ByVal value As TransactionDTO)
                Me.transactionField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Uses the same contract namespace as ResultDTO. Members declared without Order are written in
    ''' alphabetical order of their names, so reordering the declarations below does not change the
    ''' wire format.
    ''' </summary>
    <System.Serializable(),
     System.Diagnostics.DebuggerStepThrough(),
     System.CodeDom.Compiler.GeneratedCode("System.Runtime.Serialization", "4.0.0.0"),
     DataContract(Name:="TransactionDTO", [Namespace]:="http://schemas.datacontract.org/2004/07/ORSeldaFenCommon")>
    Public Class TransactionDTO
        Implements IExtensibleDataObject, INotifyPropertyChanged

        ''' <summary>
        ''' As in ResultDTO, excluded from runtime formatter serialization.
        ''' </summary>
        <System.NonSerialized()>
        Private extensionDataField As ExtensionDataObject

        <OptionalField()>
        Private aidField As String

        ''' <summary>
        ''' Held as Double, a binary floating-point value, so a decimal amount such as 10.10 is
        ''' stored only approximately.
        ''' </summary>
        <OptionalField()>
        Private amountField As Double

        <OptionalField()>
        Private appLabelField As String

        <OptionalField()>
        Private authorizationNumberField As String

        ''' <summary>
        ''' Integer fields default to 0 when absent, which cannot be told apart from a sent 0.
        ''' </summary>
        <OptionalField()>
        Private bankIdField As Integer

        <OptionalField()>
        Private bankNameField As String

        <OptionalField()>
        Private binABALabelField As String

        <OptionalField()>
        Private cardField As String

        <OptionalField()>
        Private cardSequenceField As String

        <OptionalField()>
        Private centerCodeField As String

        <OptionalField()>
        Private centerNameField As String

        <OptionalField()>
        Private codeField As String

        ''' <summary>
        ''' Defaults to Date.MinValue when the element or field is absent.
        ''' </summary>
        <OptionalField()>
        Private dateField As Date

        <OptionalField()>
        Private msgResponseField As String

        <OptionalField()>
        Private operationNumberField As String

        <OptionalField()>
        Private operationTypeField As String

        <OptionalField()>
        Private operationTypeDescriptionField As String

        <OptionalField()>
        Private pinPadIdField As Integer

        <OptionalField()>
        Private responseField As String

        <OptionalField()>
        Private sessionField As String

        <OptionalField()>
        Private statusField As String

        <OptionalField()>
        Private terminalSerialField As String

        <OptionalField()>
        Private transactionDescriptionField As String

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Receives unknown transaction elements on read and writes them back on write, as in
        ''' ResultDTO.
        ''' </summary>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' String members are Nothing, not empty, when their element is missing from the payload.
        ''' </summary>
        <DataMember()>
        Public Property aid() As String
            Get
                Return Me.aidField
            End Get
            Set(ByVal value As String)
                Me.aidField = value
            End Set
        End Property

        ''' <summary>
        ''' Written and read as an XML double.
        ''' </summary>
        <DataMember()>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Double)
                Me.amountField = value
            End Set
        End Property

        <DataMember()>
        Public Property appLabel() As String
            Get
                Return Me.appLabelField
            End Get
            Set(ByVal value As String)
                Me.appLabelField = value
            End Set
        End Property

        <DataMember()>
        Public Property authorizationNumber() As String
            Get
                Return Me.authorizationNumberField
            End Get
            Set(ByVal value As String)
                Me.authorizationNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A missing bankId reads as 0.
        ''' </summary>
        <DataMember()>
        Public Property bankId() As Integer
            Get
                Return Me.bankIdField
            End Get
            Set(ByVal value As Integer)
                Me.bankIdField = value
            End Set
        End Property

        <DataMember()>
        Public Property bankName() As String
            Get
                Return Me.bankNameField
            End Get
            Set(ByVal value As String)
                Me.bankNameField = value
            End Set
        End Property

        <DataMember()>
        Public Property binABALabel() As String
            Get
                Return Me.binABALabelField
            End Get
            Set(ByVal value As String)
                Me.binABALabelField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the string exactly as the sender provides it; this class does no formatting or
        ''' validation on it.
        ''' </summary>
        <DataMember()>
        Public Property card() As String
            Get
                Return Me.cardField
            End Get
            Set(ByVal value As String)
                Me.cardField = value
            End Set
        End Property

        <DataMember()>
        Public Property cardSequence() As String
            Get
                Return Me.cardSequenceField
            End Get
            Set(ByVal value As String)
                Me.cardSequenceField = value
            End Set
        End Property

        <DataMember()>
        Public Property centerCode() As String
            Get
                Return Me.centerCodeField
            End Get
            Set(ByVal value As String)
                Me.centerCodeField = value
            End Set
        End Property

        <DataMember()>
        Public Property centerName() As String
            Get
                Return Me.centerNameField
            End Get
            Set(ByVal value As String)
                Me.centerNameField = value
            End Set
        End Property

        <DataMember()>
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set(ByVal value As String)
                Me.codeField = value
            End Set
        End Property

        ''' <summary>
        ''' Bracketed because Date is a Visual Basic keyword. The property and its wire element are
        ''' still named "date".
        ''' </summary>
        <DataMember()>
        Public Property [date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As Date)
                Me.dateField = value
            End Set
        End Property

        ''' <summary>
        ''' msgResponse, response, code and status are independent strings. This class neither
        ''' parses them nor relates them to one another.
        ''' </summary>
        <DataMember()>
        Public Property msgResponse() As String
            Get
                Return Me.msgResponseField
            End Get
            Set(ByVal value As String)
                Me.msgResponseField = value
            End Set
        End Property

        <DataMember()>
        Public Property operationNumber() As String
            Get
                Return Me.operationNumberField
            End Get
            Set(ByVal value As String)
                Me.operationNumberField = value
            End Set
        End Property

        <DataMember()>
        Public Property operationType() As String
            Get
                Return Me.operationTypeField
            End Get
            Set(ByVal value As String)
                Me.operationTypeField = value
            End Set
        End Property

        <DataMember()>
        Public Property operationTypeDescription() As String
            Get
                Return Me.operationTypeDescriptionField
            End Get
            Set(ByVal value As String)
                Me.operationTypeDescriptionField = value
            End Set
        End Property

        <DataMember()>
        Public Property pinPadId() As Integer
            Get
                Return Me.pinPadIdField
            End Get
            Set(ByVal value As Integer)
                Me.pinPadIdField = value
            End Set
        End Property

        <DataMember()>
        Public Property response() As String
            Get
                Return Me.responseField
            End Get
            Set(ByVal value As String)
                Me.responseField = value
            End Set
        End Property

        <DataMember()>
        Public Property session() As String
            Get
                Return Me.sessionField
            End Get
            Set(ByVal value As String)
                Me.sessionField = value
            End Set
        End Property

        <DataMember()>
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property

        <DataMember()>
        Public Property terminalSerial() As String
            Get
                Return Me.terminalSerialField
            End Get
            Set(ByVal value As String)
                Me.terminalSerialField = value
            End Set
        End Property

        ''' <summary>
        ''' The last member in alphabetical order, so it is also the last element written.
        ''' </summary>
        <DataMember()>
        Public Property transactionDescription() As String
            Get
                Return Me.transactionDescriptionField
            End Get
            Set(ByVal value As String)
                Me.transactionDescriptionField = value
            End Set
        End Property

    End Class

End Namespace
