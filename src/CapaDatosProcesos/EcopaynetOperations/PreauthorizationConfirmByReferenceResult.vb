' Receives the PreauthorizationConfirmByReferenceResult contract. DataContractSerializer reads
' each XML element in the service's namespace into a string property and keeps any element it
' cannot bind in ExtensionData. Each setter checks reference identity, stores the value and calls
' RaisePropertyChanged with its own property name, which fires the single PropertyChanged event.
' Elements missing from the reply leave their properties Nothing, so code reading an instance must
' be ready for Nothing in any member, the error members included. The class interprets none of the
' values it holds; it only stores and reports them.
Imports System.Runtime.Serialization

Namespace EcopaynetOperations

    ''' <summary>
    ''' The contract name is pinned by Name rather than taken from the class. A reply whose root
    ''' element name or namespace differs from these values is rejected by the serializer.
    ''' DebuggerStepThrough keeps the debugger from stepping into the accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreauthorizationConfirmByReferenceResult", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class PreauthorizationConfirmByReferenceResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized makes field-based serialization skip this field. A binary copy of the
        ''' object therefore loses any unbound elements that arrived in the reply, while the string
        ''' fields are kept.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a field-based stream without this field still be read back, leaving
        ''' it Nothing. Each string field below carries the same marker.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_UserIdField As String

        <OptionalFieldAttribute()> _
        Private PPS_ReferenceField As String

        <OptionalFieldAttribute()> _
        Private PPS_OrderTypeField As String

        <OptionalFieldAttribute()> _
        Private PPS_AmountField As String

        <OptionalFieldAttribute()> _
        Private PPS_CurrencyField As String

        <OptionalFieldAttribute()> _
        Private PPS_DateTimeField As String

        <OptionalFieldAttribute()> _
        Private PPS_BankField As String

        <OptionalFieldAttribute()> _
        Private PPS_FUCField As String

        <OptionalFieldAttribute()> _
        Private PPS_CardField As String

        <OptionalFieldAttribute()> _
        Private PPS_CardHashField As String

        <OptionalFieldAttribute()> _
        Private PPS_OperationField As String

        <OptionalFieldAttribute()> _
        Private PPS_AuthorizationField As String

        <OptionalFieldAttribute()> _
        Private PPS_ErrorCodeField As String

        <OptionalFieldAttribute()> _
        Private PPS_ErrorDescriptionField As String

        <OptionalFieldAttribute()> _
        Private PPS_SHASignField As String

        ''' <summary>
        ''' Browsable(False) hides this from property grids and designers. The serializer assigns it
        ''' while reading and writes its contents out again if the same instance is serialized
        ''' later.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)> _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' With no Order, this element is expected before all ordered members. IsRequired keeps its
        ''' default, so a reply without this element is accepted and the property stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' ReferenceEquals tests identity, not text, so an equal string held in a different
                ' instance still counts as a change and raises PropertyChanged. While the
                ' serializer fills a fresh instance, no handler can yet be attached, so those
                ' assignments notify nobody.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders 1 to 14 set the sequence the serializer expects. An element that arrives out of
        ''' that sequence is not bound to its property and lands in ExtensionData instead.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public Property PPS_Reference() As String
            Get
                Return Me.PPS_ReferenceField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_ReferenceField, value) <> True) Then
                    Me.PPS_ReferenceField = value
                    Me.RaisePropertyChanged("PPS_Reference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' As with every member here, the element name is the property name, so renaming a property
        ''' stops it from matching the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Property PPS_OrderType() As String
            Get
                Return Me.PPS_OrderTypeField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_OrderTypeField, value) <> True) Then
                    Me.PPS_OrderTypeField = value
                    Me.RaisePropertyChanged("PPS_OrderType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The value is the element's text exactly as received; no conversion to a number and no
        ''' rounding happens in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public Property PPS_Amount() As String
            Get
                Return Me.PPS_AmountField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_AmountField, value) <> True) Then
                    Me.PPS_AmountField = value
                    Me.RaisePropertyChanged("PPS_Amount")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)> _
        Public Property PPS_Currency() As String
            Get
                Return Me.PPS_CurrencyField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_CurrencyField, value) <> True) Then
                    Me.PPS_CurrencyField = value
                    Me.RaisePropertyChanged("PPS_Currency")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Also kept as raw text; no date parsing or time-zone adjustment takes place here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
        Public Property PPS_DateTime() As String
            Get
                Return Me.PPS_DateTimeField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_DateTimeField, value) <> True) Then
                    Me.PPS_DateTimeField = value
                    Me.RaisePropertyChanged("PPS_DateTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)> _
        Public Property PPS_Bank() As String
            Get
                Return Me.PPS_BankField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_BankField, value) <> True) Then
                    Me.PPS_BankField = value
                    Me.RaisePropertyChanged("PPS_Bank")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
        Public Property PPS_FUC() As String
            Get
                Return Me.PPS_FUCField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_FUCField, value) <> True) Then
                    Me.PPS_FUCField = value
                    Me.RaisePropertyChanged("PPS_FUC")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=8)> _
        Public Property PPS_Card() As String
            Get
                Return Me.PPS_CardField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_CardField, value) <> True) Then
                    Me.PPS_CardField = value
                    Me.RaisePropertyChanged("PPS_Card")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as received, next to PPS_Card at Order 8; neither value is checked or derived
        ''' from the other here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=9)> _
        Public Property PPS_CardHash() As String
            Get
                Return Me.PPS_CardHashField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_CardHashField, value) <> True) Then
                    Me.PPS_CardHashField = value
                    Me.RaisePropertyChanged("PPS_CardHash")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=10)> _
        Public Property PPS_Operation() As String
            Get
                Return Me.PPS_OperationField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_OperationField, value) <> True) Then
                    Me.PPS_OperationField = value
                    Me.RaisePropertyChanged("PPS_Operation")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=11)> _
        Public Property PPS_Authorization() As String
            Get
                Return Me.PPS_AuthorizationField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_AuthorizationField, value) <> True) Then
                    Me.PPS_AuthorizationField = value
                    Me.RaisePropertyChanged("PPS_Authorization")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An absent element leaves this Nothing, and EmitDefaultValue:=False means a Nothing value
        ''' is left out if the instance is written back.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=12)> _
        Public Property PPS_ErrorCode() As String
            Get
                Return Me.PPS_ErrorCodeField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_ErrorCodeField, value) <> True) Then
                    Me.PPS_ErrorCodeField = value
                    Me.RaisePropertyChanged("PPS_ErrorCode")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the code above it, this description is plain text and is not looked up or checked
        ''' inside the class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=13)> _
        Public Property PPS_ErrorDescription() As String
            Get
                Return Me.PPS_ErrorDescriptionField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_ErrorDescriptionField, value) <> True) Then
                    Me.PPS_ErrorDescriptionField = value
                    Me.RaisePropertyChanged("PPS_ErrorDescription")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 14 is the highest, so this is the last element the serializer expects. It is
        ''' stored as received and not verified against the other members anywhere in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=14)> _
        Public Property PPS_SHASign() As String
            Get
                Return Me.PPS_SHASignField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> True) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One event serves every property; listeners tell changes apart by the PropertyName
        ''' carried in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so subclasses can reuse it. The string is not checked against real property
        ''' names, so a misspelt name produces an event that no listener keyed on a property will
        ''' match.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' RaiseEvent does nothing when nobody has subscribed. Subscribers run on the caller's
            ' thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
