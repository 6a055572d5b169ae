' Holds the fields returned when a pay-by-link ID is generated: user, reference, order type,
' amount, currency, link ID and URL, error code and text, and a signature, all kept as strings.
' Each public property wraps a private backing field; the data contract serializer reads and
' writes the properties in their Order sequence, while binary serialization works on the fields
' directly. Every setter passes through the same reference check and then RaisePropertyChanged,
' which is the one place PropertyChanged is fired. Elements the contract does not know are kept in
' ExtensionData, so they are written back out when the object is serialized again.
Option Strict On
Option Explicit On


Namespace EcopaynetPayBayLink
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GenerateIDResult", [Namespace]:="https://pps.ecopaynet.com/")>  _
    Partial Public Class GenerateIDResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of binary serialization, so unknown contract
        ''' elements survive only through the data contract path, not through a binary copy of the
        ''' object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and the following fields lets binary deserialization succeed when
        ''' the stream lacks the field, leaving it as Nothing rather than failing.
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
        Private PPS_PayByLinkIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_PayByLinkURLField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ErrorCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ErrorDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_SHASignField As String
        
        ''' <summary>
        ''' Hidden from designers and property grids; the data contract serializer fills it on read
        ''' and uses it on write to keep unknown elements.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a property left as Nothing is left out of the serialized
        ''' message entirely instead of being written as an empty or nil element. Having no Order,
        ''' this member is placed before every member that has one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set
                ' ReferenceEquals compares instances, not text: assigning the very same string
                ' object, or Nothing when the field is already Nothing, raises no event, but
                ' assigning a different instance holding equal text, for example a new "10" over
                ' an old "10", still stores it and raises the event.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> true) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values 1 through 9 fix the element sequence on the wire, so changing one alters
        ''' where that element is expected when messages are read and written.
        ''' </summary>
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
        ''' The link ID and URL come next in sequence, after the order details and before the error
        ''' fields.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property PPS_PayByLinkID() As String
            Get
                Return Me.PPS_PayByLinkIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_PayByLinkIDField, value) <> true) Then
                    Me.PPS_PayByLinkIDField = value
                    Me.RaisePropertyChanged("PPS_PayByLinkID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property PPS_PayByLinkURL() As String
            Get
                Return Me.PPS_PayByLinkURLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_PayByLinkURLField, value) <> true) Then
                    Me.PPS_PayByLinkURLField = value
                    Me.RaisePropertyChanged("PPS_PayByLinkURL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Error code and description share the same optional handling as every other member, so a
        ''' message without them simply leaves both as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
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
        ''' Highest Order, so the signature is the last element written; it is stored and returned
        ''' as received, with no check made here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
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
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed by another thread
            ' between the null check and the call cannot leave a null delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so the setter only stores the value and
            ' nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                ' The name passed in must match the property name exactly, because bound listeners
                ' use it to decide which value to reload.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
