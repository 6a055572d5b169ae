Imports System.Runtime.Serialization

Namespace EcopaynetOperations
    ''' <summary>
    ''' Reply to a pre-authorisation cancel. It has no bank, card, operation or authorisation
    ''' members, so its error and signature members sit at Order 6 to 8 rather than 12 to 14 as in
    ''' the other replies. Do not copy Order values from those classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreauthorizationCancelByReferenceResult", [Namespace]:="https://pps.ecopaynet.com/")> _
    Public Class PreauthorizationCancelByReferenceResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Skipped by the binary formatter.
        ''' </summary>
        <NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization succeed when this field is missing from the
        ''' stream. Data contract reads go through the PPS_UserId property instead.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_UserIdField As String

        <OptionalFieldAttribute()> _
        Private PPS_ReferenceField As String

        ''' <summary>
        ''' PPS_OrderType exists only in the reply. It takes Order 2, the slot that
        ''' PPS_OriginalReference holds in the request.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_OrderTypeField As String

        <OptionalFieldAttribute()> _
        Private PPS_AmountField As String

        <OptionalFieldAttribute()> _
        Private PPS_CurrencyField As String

        ''' <summary>
        ''' The timestamp is kept as the gateway's text. Nothing here parses it into a date.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_DateTimeField As String

        ''' <summary>
        ''' PPS_ErrorCode and PPS_ErrorDescription are plain strings. The class does not interpret
        ''' them or decide success or failure from them.
        ''' </summary>
        <OptionalFieldAttribute()> _
        Private PPS_ErrorCodeField As String

        <OptionalFieldAttribute()> _
        Private PPS_ErrorDescriptionField As String

        <OptionalFieldAttribute()> _
        Private PPS_SHASignField As String

        ''' <summary>
        ''' Any element the gateway sends beyond these members lands here rather than being lost.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)> _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' Returns Nothing when the reply held only the known members.
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                ' The serializer assigns this during deserialization. No PropertyChanged is raised
                ' for it.
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' First on the wire, ahead of the ordered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property PPS_UserId() As String
            Get
                Return Me.PPS_UserIdField
            End Get
            Set(value As String)
                ' Only a new instance triggers PropertyChanged.
                If (Object.ReferenceEquals(Me.PPS_UserIdField, value) <> True) Then
                    ' The field is stored before notification, so handlers read the new value
                    ' through the getter.
                    Me.PPS_UserIdField = value
                    ' The name literal must match the property. A rename that misses it sends
                    ' handlers an unknown name.
                    Me.RaisePropertyChanged("PPS_UserId")
                End If
            End Set
        End Property

        ''' <summary>
        ''' An element arriving out of this sequence is not matched and falls into ExtensionData.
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
        ''' The reply's element sequence is UserId first, with no Order, then Reference, OrderType,
        ''' Amount, Currency, DateTime, ErrorCode, ErrorDescription and SHASign at Orders 1 to 8.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)> _
        Public Property PPS_OrderType() As String
            Get
                Return Me.PPS_OrderTypeField
            End Get
            Set(value As String)
                ' ReferenceEquals compares instances. Replacing "X" with a different "X" object
                ' fires the event, while assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.PPS_OrderTypeField, value) <> True) Then
                    Me.PPS_OrderTypeField = value
                    Me.RaisePropertyChanged("PPS_OrderType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The amount stays text; no conversion is done.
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

        ''' <summary>
        ''' If the gateway omits the currency element, the property stays Nothing. EmitDefaultValue
        ''' False also keeps a Nothing value out when this object is serialized again.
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
        ''' Order 5 places the date right after currency and before the error members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)> _
        Public Property PPS_DateTime() As String
            Get
                Return Me.PPS_DateTimeField
            End Get
            Set(value As String)
                ' Each setter raises at most one PropertyChanged per assignment, and only when the
                ' reference differs.
                If (Object.ReferenceEquals(Me.PPS_DateTimeField, value) <> True) Then
                    Me.PPS_DateTimeField = value
                    Me.RaisePropertyChanged("PPS_DateTime")
                End If
            End Set
        End Property

        ''' <summary>
        ''' If this element is absent from the reply, the property is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)> _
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
        ''' The description is read independently of the code, so either can be present without the
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=7)> _
        Public Property PPS_ErrorDescription() As String
            Get
                Return Me.PPS_ErrorDescriptionField
            End Get
            Set(value As String)
                ' As with the other members, setting an empty string over Nothing counts as a
                ' change and notifies.
                If (Object.ReferenceEquals(Me.PPS_ErrorDescriptionField, value) <> True) Then
                    Me.PPS_ErrorDescriptionField = value
                    Me.RaisePropertyChanged("PPS_ErrorDescription")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored as received and not checked here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=8)> _
        Public Property PPS_SHASign() As String
            Get
                Return Me.PPS_SHASignField
            End Get
            Set(value As String)
                ' Assigning the signature changes no other member. Any comparison against the
                ' other fields is left to the caller.
                If (Object.ReferenceEquals(Me.PPS_SHASignField, value) <> True) Then
                    Me.PPS_SHASignField = value
                    Me.RaisePropertyChanged("PPS_SHASign")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised synchronously from each PPS_ setter with this instance as sender. With no handler
        ''' attached, nothing happens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Runs synchronously on the setting thread. The name must match the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' Each call allocates a fresh PropertyChangedEventArgs. Because the method is
            ' Protected, a derived class can notify for its own members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace ' CapaDatosProcesos.EcopaynetOperations
