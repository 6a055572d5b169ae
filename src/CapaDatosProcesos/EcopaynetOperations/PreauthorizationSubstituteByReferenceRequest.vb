' Carries the outgoing fields of the PreauthorizationSubstituteByReferenceRequest contract as
' strings. DataContractSerializer writes them, in the Order given on each DataMember, as XML
' elements in the service's namespace. Each property setter checks reference identity, stores the
' value and raises PropertyChanged through RaisePropertyChanged using the property's own name.
' Unbound elements from an earlier read are held in ExtensionData and written out again. The
' members and their order match the confirm-by-reference request contract; only the contract name
' differs.
Imports System.Runtime.Serialization

Namespace EcopaynetOperations

    ''' <summary>
    ''' Because Name is given explicitly, the contract's XML name stays fixed even if the class is
    ''' renamed. DebuggerStepThrough stops the debugger from stepping into these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreauthorizationSubstituteByReferenceRequest", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class PreauthorizationSubstituteByReferenceRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized leaves this out of field-based serialization. DataContractSerializer works
        ''' with it through the ExtensionData property.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' With OptionalField, a field-based stream missing this field still deserializes and the
        ''' field stays Nothing. The remaining fields are marked the same way.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_UserIdField As String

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

        <OptionalFieldAttribute()> _
        Private PPS_LanguageField As String

        <OptionalFieldAttribute()> _
        Private PPS_SHASignField As String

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
        ''' With no Order, this element comes first, ahead of Orders 1 to 7. While the property is
        ''' Nothing the element is not written at all, because EmitDefaultValue is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' Identity, not equality, decides whether to notify. A distinct string with the
                ' same text still raises PropertyChanged, while reassigning the very same
                ' instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Property PPS_OriginalReference() As String
            Get
                Return Me.PPS_OriginalReferenceField
            End Get
            Set(value As String)
                ' Order 2 places this directly after PPS_Reference. The element name is the
                ' property name, so renaming it changes the XML.
                If (Object.ReferenceEquals(Me.PPS_OriginalReferenceField, value) <> True) Then
                    Me.PPS_OriginalReferenceField = value
                    Me.RaisePropertyChanged("PPS_OriginalReference")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public Property PPS_Amount() As String
            Get
                Return Me.PPS_AmountField
            End Get
            Set(value As String)
                ' The amount is plain text here and is serialized exactly as assigned, with no
                ' numeric check or formatting.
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
                If (Object.ReferenceEquals(Me.PPS_LanguageField, value) <> True) Then
                    Me.PPS_LanguageField = value
                    Me.RaisePropertyChanged("PPS_Language")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 7 is the highest here, putting this element last in the output when it is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so subclasses can notify about their own members. The name is not validated,
        ''' so a typo yields an event that matches no property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' With no subscribers, RaiseEvent silently does nothing. Subscribers run synchronously
            ' inside the setter that triggered them.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class


End Namespace
