' Holds the outgoing values of the GenerateIDRequest contract as strings. DataContractSerializer
' writes each value as an XML element, following the DataMember Order numbers. It uses the same
' XML namespace as the contracts under EcopaynetOperations, even though the VB namespace differs.
' Every setter compares the new reference with the stored one, stores it and calls
' RaisePropertyChanged with its own name, which raises PropertyChanged. ExtensionData keeps
' unbound elements from any earlier read so they are written back out. The contract has more
' members than the operation requests, including several URL strings, all handled the same way.
Imports System.Runtime.Serialization

Namespace EcopaynetPayBayLink

    ''' <summary>
    ''' Name fixes the contract's XML name as GenerateIDRequest, so neither the file's lowercase
    ''' name nor a class rename affects the XML. DebuggerStepThrough makes the debugger step over
    ''' the accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="GenerateIDRequest", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class GenerateIDRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this out of the field-based serialization allowed by the
        ''' Serializable attribute. DataContractSerializer uses it through ExtensionData.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField means a field-based stream without this field still deserializes, leaving
        ''' it Nothing. Each string field below carries the same marker.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_UserIdField As String

        <OptionalFieldAttribute()> _
        Private PPS_ReferenceField As String

        <OptionalFieldAttribute()> _
        Private PPS_AmountField As String

        <OptionalFieldAttribute()> _
        Private PPS_CurrencyField As String

        <OptionalFieldAttribute()> _
        Private PPS_BeneficiaryField As String

        <OptionalFieldAttribute()> _
        Private PPS_OrderTypeField As String

        <OptionalFieldAttribute()> _
        Private PPS_LanguageField As String

        ''' <summary>
        ''' Addresses are held as raw strings. No Uri parsing or validation happens here, so a
        ''' malformed value is serialized exactly as assigned.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_URLacceptField As String

        <OptionalFieldAttribute()> _
        Private PPS_URLdeclineField As String

        <OptionalFieldAttribute()> _
        Private PPS_URLcancelField As String

        <OptionalFieldAttribute()> _
        Private PPS_URLnotifyField As String

        ''' <summary>
        ''' Kept as text, not as a number or TimeSpan, so its unit and format are whatever string
        ''' the caller assigns.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_TimeoutField As String

        <OptionalFieldAttribute()> _
        Private PPS_TokenUsageReasonField As String

        <OptionalFieldAttribute()> _
        Private PPS_SuggestedCardTokenField As String

        <OptionalFieldAttribute()> _
        Private PPS_SHASignField As String

        ''' <summary>
        ''' Browsable(False) hides this from property grids. It is not a DataMember itself; the
        ''' serializer uses it through the IExtensibleDataObject interface.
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
        ''' Without an Order, this element is written before every numbered member.
        ''' EmitDefaultValue:=False drops it from the output while the value is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' The check is by reference. Reassigning the same instance, or Nothing over
                ' Nothing, stays silent, but an equal string from a different instance raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders 1 to 14 fix the output sequence after PPS_UserId. The element names are the
        ''' property names, so renaming or renumbering any member changes the XML produced.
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
        ''' Serialized as the exact text assigned; nothing here parses, rounds or formats the
        ''' amount.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)> _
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

        ''' <summary>
        ''' PPS_OrderType appears here at Order 5, after PPS_Beneficiary. In the result contracts it
        ''' sits at Order 2, so the sequences are not interchangeable.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)> _
        Public Property PPS_Language() As String
            Get
                Return Me.PPS_LanguageField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_LanguageField, value) <> True) Then
                    Me.PPS_LanguageField = value
                    Me.RaisePropertyChanged("PPS_Language")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders 7 to 10 place the four URL elements one after another. A new member added among
        ''' them needs its own Order number, and the numbers after it would have to move.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
        Public Property PPS_URLaccept() As String
            Get
                Return Me.PPS_URLacceptField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_URLacceptField, value) <> True) Then
                    Me.PPS_URLacceptField = value
                    Me.RaisePropertyChanged("PPS_URLaccept")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=8)> _
        Public Property PPS_URLdecline() As String
            Get
                Return Me.PPS_URLdeclineField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_URLdeclineField, value) <> True) Then
                    Me.PPS_URLdeclineField = value
                    Me.RaisePropertyChanged("PPS_URLdecline")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=9)> _
        Public Property PPS_URLcancel() As String
            Get
                Return Me.PPS_URLcancelField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_URLcancelField, value) <> True) Then
                    Me.PPS_URLcancelField = value
                    Me.RaisePropertyChanged("PPS_URLcancel")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=10)> _
        Public Property PPS_URLnotify() As String
            Get
                Return Me.PPS_URLnotifyField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_URLnotifyField, value) <> True) Then
                    Me.PPS_URLnotifyField = value
                    Me.RaisePropertyChanged("PPS_URLnotify")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 11; the timeout string is written unchanged, with no conversion or range check.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=11)> _
        Public Property PPS_Timeout() As String
            Get
                Return Me.PPS_TimeoutField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_TimeoutField, value) <> True) Then
                    Me.PPS_TimeoutField = value
                    Me.RaisePropertyChanged("PPS_Timeout")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=12)> _
        Public Property PPS_TokenUsageReason() As String
            Get
                Return Me.PPS_TokenUsageReasonField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_TokenUsageReasonField, value) <> True) Then
                    Me.PPS_TokenUsageReasonField = value
                    Me.RaisePropertyChanged("PPS_TokenUsageReason")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like every member, this is left out of the XML when Nothing, so callers that do not set
        ''' it send no element for it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=13)> _
        Public Property PPS_SuggestedCardToken() As String
            Get
                Return Me.PPS_SuggestedCardTokenField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.PPS_SuggestedCardTokenField, value) <> True) Then
                    Me.PPS_SuggestedCardTokenField = value
                    Me.RaisePropertyChanged("PPS_SuggestedCardToken")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 14 is the highest, so when set this element is written after all the others. It is
        ''' stored as assigned, with no computation in this class.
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
        ''' A single event reports changes to every property, identified by PropertyName in the
        ''' arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so subclasses can raise it. The name is not validated against the real
        ''' properties, so a typo goes unnoticed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Attached handlers run
            ' synchronously inside the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
