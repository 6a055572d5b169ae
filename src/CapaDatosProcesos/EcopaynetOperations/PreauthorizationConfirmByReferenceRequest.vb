' Holds the outgoing values of the PreauthorizationConfirmByReferenceRequest contract as strings.
' DataContractSerializer writes each value as an XML element in the service's namespace, and each
' change is reported through INotifyPropertyChanged. Every setter follows one path: it compares
' the incoming reference with the stored one, stores the value, then passes the property's own
' name to RaisePropertyChanged, which fires PropertyChanged. ExtensionData carries elements the
' serializer could not bind, so they survive a read followed by a write. No call order is needed;
' a caller fills the properties and passes the instance to the serializer.
Imports System.Runtime.Serialization

Namespace EcopaynetOperations


    ''' <summary>
    ''' The Name argument fixes the contract's XML name, so renaming the class leaves the XML
    ''' unchanged. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreauthorizationConfirmByReferenceRequest", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class PreauthorizationConfirmByReferenceRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this out of the field-based serialization that the Serializable
        ''' attribute enables. DataContractSerializer reaches this data through the ExtensionData
        ''' property instead.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets a field-based deserializer read a stream that lacks this field; the
        ''' field is left Nothing instead of the read failing. Every string field below has the same
        ''' marker.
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
        ''' With no Order, this member keeps the default position and is written before all ordered
        ''' members. EmitDefaultValue:=False leaves the element out entirely while the value is
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' ReferenceEquals compares instances, not text. Assigning Nothing over Nothing, or
                ' the same interned literal again, raises no event. A string built at runtime with
                ' identical characters counts as a change and fires PropertyChanged.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders 1 to 7 set the element sequence after PPS_UserId. Each element takes its
        ''' property's name, so renaming or renumbering these properties changes the XML produced.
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)> _
        Public Property PPS_Amount() As String
            Get
                Return Me.PPS_AmountField
            End Get
            Set(value As String)
                ' The amount travels as text. Nothing here parses, rounds or formats it, so the
                ' exact string assigned is the one serialized.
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
        ''' Order 7 is the highest in this contract, so when this is set it is written after every
        ''' other element.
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
        ''' Protected, so a derived type can raise notifications for its own members. The name is
        ''' passed through unchecked and must match the property name exactly for listeners to
        ''' recognise it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. Any
            ' handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
