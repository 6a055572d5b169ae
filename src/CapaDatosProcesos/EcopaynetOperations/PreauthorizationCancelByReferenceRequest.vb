Imports System.Runtime.Serialization

Namespace EcopaynetOperations


    ''' <summary>
    ''' Request sent to cancel a pre-authorisation identified by reference. It is identical in shape
    ''' to the confirm and substitute requests; only the contract Name differs, and that Name
    ''' becomes the root element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreauthorizationCancelByReferenceRequest", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class PreauthorizationCancelByReferenceRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Binary formatting skips this field.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a binary-formatter stream that lacks this field deserialize without
        ''' error, leaving the field Nothing. The data contract serializer ignores this attribute
        ''' and reads and writes through the DataMember properties below.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_UserIdField As String

        ''' <summary>
        ''' Like every PPS_ field here, it starts as Nothing, so a property left unset is omitted
        ''' from the request.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_ReferenceField As String

        <OptionalFieldAttribute()> _
        Private PPS_OriginalReferenceField As String

        <OptionalFieldAttribute()> _
        Private PPS_AmountField As String

        <OptionalFieldAttribute()> _
        Private PPS_CurrencyField As String

        <OptionalFieldAttribute()> _
        Private PPS_BeneficiaryField As String

        ''' <summary>
        ''' Backs PPS_Language, which is sent at Order 6, just before the signature.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_LanguageField As String

        <OptionalFieldAttribute()> _
        Private PPS_SHASignField As String

        ''' <summary>
        ''' Unknown elements from a read are written back when this instance is serialized again.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)> _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns what the serializer stored on the last read, or Nothing for an instance
                ' built in code.
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                ' The serializer calls this while reading. Unlike the PPS_ setters, it raises no
                ' PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' No Order, so this member goes first on the wire. A Nothing value is not sent at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' Change is detected by instance, not by text.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    ' The field is assigned before the event is raised, so a handler that reads
                    ' PPS_UserId sees the new value.
                    Me.PPS_UserIdField = value
                    ' This literal must stay in step with the property name. A rename that misses
                    ' it sends handlers a name that matches no property.
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Members without Order are written first, then the rest by ascending Order. The element
        ''' sequence is therefore UserId, Reference, OriginalReference, Amount, Currency,
        ''' Beneficiary, Language, SHASign.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public Property PPS_Reference() As String
            Get
                Return Me.PPS_ReferenceField
            End Get
            Set(value As String)
                ' Suppose the field holds "ABC" and a separately built "ABC" is assigned.
                ' ReferenceEquals is False, so the event fires even though the text is unchanged.
                ' Assigning Nothing over Nothing raises no event.
                If (Object.ReferenceEquals(Me.PPS_ReferenceField, value) <> True) Then
                    Me.PPS_ReferenceField = value
                    Me.RaisePropertyChanged("PPS_Reference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 keeps this member right after PPS_Reference.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Property PPS_OriginalReference() As String
            Get
                Return Me.PPS_OriginalReferenceField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_OriginalReferenceField, value) <> True) Then
                    Me.PPS_OriginalReferenceField = value
                    Me.RaisePropertyChanged("PPS_OriginalReference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not converted or validated; the string is sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public Property PPS_Amount() As String
            Get
                Return Me.PPS_AmountField
            End Get
            Set(value As String)
                ' The same reference test as the other setters applies, so re-assigning equal
                ' amount text held in a new string still notifies.
                If (Object.ReferenceEquals(Me.PPS_AmountField, value) <> True) Then
                    Me.PPS_AmountField = value
                    Me.RaisePropertyChanged("PPS_Amount")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With EmitDefaultValue False only Nothing is omitted. An empty string is not the default,
        ''' so it is written as an empty element.
        ''' </summary>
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
        ''' PPS_Beneficiary is sent at Order 5, between currency and language. It is omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
        Public Property PPS_Beneficiary() As String
            Get
                Return Me.PPS_BeneficiaryField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_BeneficiaryField, value) <> True) Then
                    Me.PPS_BeneficiaryField = value
                    Me.RaisePropertyChanged("PPS_Beneficiary")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)> _
        Public Property PPS_Language() As String
            Get
                Return Me.PPS_LanguageField
            End Get
            Set(value As String)
                ' Setting Nothing over an existing value is a change, so it raises the event, and
                ' the element then disappears from the next serialization.
                If (Object.ReferenceEquals(Me.PPS_LanguageField, value) <> True) Then
                    Me.PPS_LanguageField = value
                    Me.RaisePropertyChanged("PPS_Language")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last element. It is set independently and never recomputed when other fields change.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
        Public Property PPS_SHASign() As String
            Get
                Return Me.PPS_SHASignField
            End Get
            Set(value As String)
                ' Changing the signature raises PropertyChanged like any other member, but it does
                ' not touch the other fields.
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> True) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive this instance as sender. If no handler is attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Runs synchronously. The name passed must be the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call. Because the method is
            ' Protected, a derived class can raise the event for its own members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
