' Defines the two message types for an operation-status exchange: GetOperationStatusRequest
' carries six string members and GetOperationStatusResult carries sixteen, all mapped to one
' data-contract namespace for DataContractSerializer. Both classes work the same way: each public
' property wraps a private backing field, and its setter stores the value and raises
' PropertyChanged through RaisePropertyChanged only when the incoming reference differs from the
' stored one. The DataMember Order values set the serialization order, and members that are
' Nothing are left out of the output. ExtensionData keeps elements the contract does not know, so
' they survive a read-then-write round trip.
Namespace EcopaynetOperationStatus
    
    ''' <summary>
    ''' Request message. Its wire element name comes from the DataContract Name, not from the class
    ''' name, so renaming the class leaves the contract unchanged, but changing Name or Namespace
    ''' changes it. Serializable together with OptionalField also lets the classic formatters read
    ''' older streams that lack some fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="GetOperationStatusRequest", [Namespace]:="https://pps.ecopaynet.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetOperationStatusRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of Serializable-based formatting, so it takes
        ''' part only in data-contract serialization, through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private ExtensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatters that honour SerializableAttribute read a stream that lacks
        ''' this field, leaving it Nothing instead of failing. The same applies to every backing
        ''' field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_UserIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_OrderTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_AmountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CurrencyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_SHASignField As String
        
        ''' <summary>
        ''' Required by IExtensibleDataObject: DataContractSerializer puts unrecognized incoming
        ''' members here and writes them back on serialization. Browsable(false) hides it from
        ''' property grids. Unlike the data members, its setter raises no change notification.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject  _
                    Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.ExtensionDataField
            End Get
            Set
                ' Plain assignment with no equality check or event; the serializer sets this while
                ' reading.
                Me.ExtensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order is given, so this member takes the default order and is written before every
        ''' member with an explicit Order. The rest follow in ascending Order, 1 to 5.
        ''' EmitDefaultValue false means a Nothing value is left out of the output entirely, rather
        ''' than written as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set
                ' The comparison is by reference, not by content. Assigning an equal string held
                ' in a different instance still counts as a change and raises the event. Assigning
                ' the stored instance again, or Nothing when the field is already Nothing, does
                ' nothing.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> true) Then
                    Me.PPS_UserIdField = value
                    ' Raised after the field is updated, so handlers that read the property see
                    ' the new value. The name passed must match the property name exactly for
                    ' bindings to pick up the change.
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property PPS_Reference() As String
            Get
                Return Me.PPS_ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_ReferenceField, value) <> true) Then
                    Me.PPS_ReferenceField = value
                    Me.RaisePropertyChanged("PPS_Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property PPS_OrderType() As String
            Get
                Return Me.PPS_OrderTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_OrderTypeField, value) <> true) Then
                    Me.PPS_OrderTypeField = value
                    Me.RaisePropertyChanged("PPS_OrderType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as a string, so no numeric format or range is checked here; whatever text is set
        ''' is serialized as it is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property PPS_Amount() As String
            Get
                Return Me.PPS_AmountField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_AmountField, value) <> true) Then
                    Me.PPS_AmountField = value
                    Me.RaisePropertyChanged("PPS_Amount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property PPS_Currency() As String
            Get
                Return Me.PPS_CurrencyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_CurrencyField, value) <> true) Then
                    Me.PPS_CurrencyField = value
                    Me.RaisePropertyChanged("PPS_Currency")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last member of the request, at Order 5, so it is serialized after the five fields before
        ''' it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property PPS_SHASign() As String
            Get
                Return Me.PPS_SHASignField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> true) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged; subscribers receive the sender and the name of the
        ''' changed property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications for their own members. RaiseEvent
        ''' does nothing when no handler is attached, so no null check is needed before it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result message, with the same setter, extension and ordering pattern as the request but
    ''' sixteen members. Its first three members share names and order positions with the request's
    ''' first three. Later members differ in order, so PPS_SHASign here sits at Order 15 instead of
    ''' 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="GetOperationStatusResult", [Namespace]:="https://pps.ecopaynet.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetOperationStatusResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from Serializable-based formatting like the request's extension field; the
        ''' result keeps unknown data-contract elements only through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private ExtensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_UserIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_OrderTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_UsedURLField As String
        
        ''' <summary>
        ''' Every field, including the date-like and URL-like ones, is a plain string, so parsing
        ''' its content is left to callers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_DateTimeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_BankField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_FUCField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CardField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CardHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CardTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CardTokenExpirationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_OperationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_AuthorizationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ErrorCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ErrorDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_SHASignField As String
        
        ''' <summary>
        ''' Holds any result elements the contract does not define, so a response with extra members
        ''' still deserializes and keeps those members for re-serialization.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject  _
                    Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.ExtensionDataField
            End Get
            Set
                Me.ExtensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This member has no Order, so it is written first; members with Order 1 to 15 follow in
        ''' ascending order. Because EmitDefaultValue is false, a response missing this element and
        ''' one sending it as nil both leave the property Nothing, and a Nothing value is never
        ''' written back.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set
                ' Same reference-equality guard as the request: the notification fires when a new
                ' instance is assigned, even if its text is unchanged.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> true) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property PPS_Reference() As String
            Get
                Return Me.PPS_ReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_ReferenceField, value) <> true) Then
                    Me.PPS_ReferenceField = value
                    Me.RaisePropertyChanged("PPS_Reference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property PPS_OrderType() As String
            Get
                Return Me.PPS_OrderTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_OrderTypeField, value) <> true) Then
                    Me.PPS_OrderTypeField = value
                    Me.RaisePropertyChanged("PPS_OrderType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property PPS_UsedURL() As String
            Get
                Return Me.PPS_UsedURLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_UsedURLField, value) <> true) Then
                    Me.PPS_UsedURLField = value
                    Me.RaisePropertyChanged("PPS_UsedURL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 here. Apart from the first, every data member has its own Order value, so no
        ''' alphabetical tie-breaking applies in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property PPS_DateTime() As String
            Get
                Return Me.PPS_DateTimeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_DateTimeField, value) <> true) Then
                    Me.PPS_DateTimeField = value
                    Me.RaisePropertyChanged("PPS_DateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property PPS_Bank() As String
            Get
                Return Me.PPS_BankField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_BankField, value) <> true) Then
                    Me.PPS_BankField = value
                    Me.RaisePropertyChanged("PPS_Bank")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6. Each result member's Order is one less than its position in declaration order,
        ''' counting PPS_UserId as the first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property PPS_FUC() As String
            Get
                Return Me.PPS_FUCField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_FUCField, value) <> true) Then
                    Me.PPS_FUCField = value
                    Me.RaisePropertyChanged("PPS_FUC")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property PPS_Card() As String
            Get
                Return Me.PPS_CardField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_CardField, value) <> true) Then
                    Me.PPS_CardField = value
                    Me.RaisePropertyChanged("PPS_Card")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property PPS_CardHash() As String
            Get
                Return Me.PPS_CardHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_CardHashField, value) <> true) Then
                    Me.PPS_CardHashField = value
                    Me.RaisePropertyChanged("PPS_CardHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property PPS_CardToken() As String
            Get
                Return Me.PPS_CardTokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_CardTokenField, value) <> true) Then
                    Me.PPS_CardTokenField = value
                    Me.RaisePropertyChanged("PPS_CardToken")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property PPS_CardTokenExpiration() As String
            Get
                Return Me.PPS_CardTokenExpirationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_CardTokenExpirationField, value) <> true) Then
                    Me.PPS_CardTokenExpirationField = value
                    Me.RaisePropertyChanged("PPS_CardTokenExpiration")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property PPS_Operation() As String
            Get
                Return Me.PPS_OperationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_OperationField, value) <> true) Then
                    Me.PPS_OperationField = value
                    Me.RaisePropertyChanged("PPS_Operation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property PPS_Authorization() As String
            Get
                Return Me.PPS_AuthorizationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_AuthorizationField, value) <> true) Then
                    Me.PPS_AuthorizationField = value
                    Me.RaisePropertyChanged("PPS_Authorization")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorCode and ErrorDescription are ordinary optional members. Nothing in this class
        ''' relates them to each other or to the other fields, so any consistency check belongs to
        ''' the code that reads the result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property PPS_ErrorCode() As String
            Get
                Return Me.PPS_ErrorCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_ErrorCodeField, value) <> true) Then
                    Me.PPS_ErrorCodeField = value
                    Me.RaisePropertyChanged("PPS_ErrorCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property PPS_ErrorDescription() As String
            Get
                Return Me.PPS_ErrorDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_ErrorDescriptionField, value) <> true) Then
                    Me.PPS_ErrorDescriptionField = value
                    Me.RaisePropertyChanged("PPS_ErrorDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Final member, at Order 15, serialized after all other members of the result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property PPS_SHASign() As String
            Get
                Return Me.PPS_SHASignField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> true) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every data-member setter of the result when the stored reference changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as the request's, but each class has its own copy, so the two classes share
        ''' no handlers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
