Namespace EcopaynetOperations
    
    ''' <summary>
    ''' Refund request tied to an earlier operation. Name and Namespace fix the XML element.
    ''' PPS_Reference and PPS_OriginalReference are separate members, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="RefundByReferenceRequest", [Namespace]:="https://pps.ecopaynet.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RefundByReferenceRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized, so undeclared elements survive data contract round trips but not binary
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private ExtensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of an older stream that lacks this field leave
        ''' it Nothing instead of failing. The same attribute sits on each of the eight PPS_ fields
        ''' below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_UserIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_ReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_OriginalReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_AmountField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_CurrencyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_BeneficiaryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_LanguageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PPS_SHASignField As String
        
        ''' <summary>
        ''' Hidden from property grids and designers. On read, the data contract serializer stores
        ''' elements it does not recognise here, and on write it emits them again.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject  _
                    Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Stays Nothing until a deserialization meets elements outside the declared
                ' members.
                Return Me.ExtensionDataField
            End Get
            Set
                ' Unlike the PPS_ setters, this assignment raises no PropertyChanged.
                Me.ExtensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unordered, so written before all ordered members. EmitDefaultValue false omits the
        ''' element when Nothing, but not when empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property PPS_UserId() As String
            Get
                ' Nothing until set by code or filled by deserialization.
                Return Me.PPS_UserIdField
            End Get
            Set
                ' Reference comparison: only a different instance, or a change to or from Nothing,
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> true) Then
                    ' The field is assigned before the event is raised, so a handler that reads
                    ' PPS_UserId already sees the new value.
                    Me.PPS_UserIdField = value
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 is the lowest Order value. The full element sequence is PPS_UserId,
        ''' PPS_Reference, PPS_OriginalReference, PPS_Amount, PPS_Currency, PPS_Beneficiary,
        ''' PPS_Language, PPS_SHASign, and any of them that hold Nothing are skipped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property PPS_Reference() As String
            Get
                Return Me.PPS_ReferenceField
            End Get
            Set
                ' Assigning a second "ABC" string built at runtime over a stored "ABC" still
                ' raises the event, because the check compares references and not characters.
                ' Assigning the same instance again does not.
                If (Object.ReferenceEquals(Me.PPS_ReferenceField, value) <> true) Then
                    ' The data contract serializer fills members through this setter, so a
                    ' deserialized element also runs the change notification.
                    Me.PPS_ReferenceField = value
                    Me.RaisePropertyChanged("PPS_Reference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2, directly after PPS_Reference. Swapping the two Order values swaps their
        ''' positions in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property PPS_OriginalReference() As String
            Get
                ' Returns Nothing when the element was absent, because EmitDefaultValue false
                ' skips it on write.
                Return Me.PPS_OriginalReferenceField
            End Get
            Set
                ' Same reference test as the other setters. Setting Nothing over a value raises
                ' the event, and the element then disappears from the next serialization.
                If (Object.ReferenceEquals(Me.PPS_OriginalReferenceField, value) <> true) Then
                    Me.PPS_OriginalReferenceField = value
                    Me.RaisePropertyChanged("PPS_OriginalReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Text amount, with no numeric or range check in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property PPS_Amount() As String
            Get
                ' Returned exactly as stored, with no trimming or formatting, so the XML carries
                ' the caller's text unchanged.
                Return Me.PPS_AmountField
            End Get
            Set
                ' "10.00" and "10" are different strings, so replacing one with the other raises
                ' the event even if they mean the same amount.
                If (Object.ReferenceEquals(Me.PPS_AmountField, value) <> true) Then
                    Me.PPS_AmountField = value
                    Me.RaisePropertyChanged("PPS_Amount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4, written right after PPS_Amount. The class does not check the currency text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property PPS_Currency() As String
            Get
                Return Me.PPS_CurrencyField
            End Get
            Set
                ' As with the other members, an empty string is stored and serialized as an empty
                ' element, while Nothing omits the element.
                If (Object.ReferenceEquals(Me.PPS_CurrencyField, value) <> true) Then
                    Me.PPS_CurrencyField = value
                    Me.RaisePropertyChanged("PPS_Currency")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5, between PPS_Currency and PPS_Language.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property PPS_Beneficiary() As String
            Get
                Return Me.PPS_BeneficiaryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_BeneficiaryField, value) <> true) Then
                    Me.PPS_BeneficiaryField = value
                    Me.RaisePropertyChanged("PPS_Beneficiary")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6, just before PPS_SHASign.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property PPS_Language() As String
            Get
                Return Me.PPS_LanguageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PPS_LanguageField, value) <> true) Then
                    Me.PPS_LanguageField = value
                    Me.RaisePropertyChanged("PPS_Language")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7, the last element of the refund request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property PPS_SHASign() As String
            Get
                ' Stored and returned as given. No signature is computed or checked in this class.
                Return Me.PPS_SHASignField
            End Get
            Set
                ' Changing any other member does not touch this field, so a stored value is kept
                ' unchanged when the other members are edited.
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> true) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stays Nothing until a handler subscribes. VB's RaiseEvent does nothing when there are no
        ''' handlers, so setters work without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property names are passed as literals and must match exactly for listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the caller's thread before the setter returns, with Me
            ' as sender and a new event-args object on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
