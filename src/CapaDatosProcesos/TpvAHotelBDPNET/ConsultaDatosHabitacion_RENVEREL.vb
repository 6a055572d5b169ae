' Defines two data contracts for a hotel service: a room query result, ClsDatosHabitacion, and a
' charge record, ClsDatosCargo, which carries room, service, ticket and amount. Both use
' DataContractSerializer with an explicit contract name and namespace, and these must match the
' other side exactly or the members are not read. Each contract keeps unrecognised incoming
' members in ExtensionData, so they survive a round trip of reading and then writing. Members are
' plain stored fields with no validation, and dates travel as strings.
Imports System
Imports System.Runtime.Serialization

Namespace TpvAHotelBDPNET

	<System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
	 System.Runtime.Serialization.DataContractAttribute(Name := "ClsDatosHabitacion", [Namespace] := "http://schemas.datacontract.org/2004/07/HotelResidente"), _
     System.SerializableAttribute()> _
    Partial Public Class ClsDatosHabitacion
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps the extension data out of the binary serialization that
        ''' SerializableAttribute enables; the field serves only the data contract round trip.
        ''' </summary>
        <System.NonSerialized()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' it at its default instead of throwing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private ApiVerField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private CodReservaField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private DatosAuxField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private FechaDeEntradaField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private FechaDeSalidaField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HuespedPpalField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private HuespedesHabitacionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private MsgErrorField As String

        ''' <summary>
        ''' When absent from the message this stays False, so "not occupied" and "not sent" look the
        ''' same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private OcupadaField As Boolean

        ''' <summary>
        ''' Kept next to HuespedesHabitacion; nothing in this class splits the guest list by it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private SeparadorHuespedesHabitacionField As String

        ''' <summary>
        ''' Part of INotifyPropertyChanged; the setters here assign without raising it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' DataContractSerializer fills this with the members it does not recognise on read and
        ''' writes them back on write, so extra fields from the other side are not lost.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' DataMember without Order or Name makes the element name equal to the property name, and
        ''' members are written in ordinal alphabetical order, which matches the declaration order
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property ApiVer() As Integer
            Get
                Return Me.ApiVerField
            End Get
            Set(ByVal value As Integer)
                Me.ApiVerField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer, so a missing element reads as 0, the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property CodReserva() As Integer
            Get
                Return Me.CodReservaField
            End Get
            Set(ByVal value As Integer)
                Me.CodReservaField = value
            End Set

        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property DatosAux() As String
            Get
                Return Me.DatosAuxField
            End Get
            Set(ByVal value As String)
                Me.DatosAuxField = value
            End Set

        End Property

        ''' <summary>
        ''' Dates are strings in this contract and nothing here parses them, so the text format is
        ''' whatever the sender wrote.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property FechaDeEntrada() As String
            Get
                Return Me.FechaDeEntradaField
            End Get
            Set(ByVal value As String)
                Me.FechaDeEntradaField = value
            End Set

        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property FechaDeSalida() As String
            Get
                Return Me.FechaDeSalidaField
            End Get
            Set(ByVal value As String)
                Me.FechaDeSalidaField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HuespedPpal() As String
            Get
                Return Me.HuespedPpalField
            End Get
            Set(ByVal value As String)
                Me.HuespedPpalField = value
            End Set
        End Property

        ''' <summary>
        ''' The guest list is one string, and its internal layout is set by the sender.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property HuespedesHabitacion() As String
            Get
                Return Me.HuespedesHabitacionField
            End Get
            Set(ByVal value As String)
                Me.HuespedesHabitacionField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain string in the result object; Nothing when the element was absent or nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property MsgError() As String
            Get
                Return Me.MsgErrorField
            End Get
            Set(ByVal value As String)
                Me.MsgErrorField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Ocupada() As Boolean
            Get
                Return Me.OcupadaField
            End Get
            Set(ByVal value As Boolean)
                Me.OcupadaField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property SeparadorHuespedesHabitacion() As String
            Get
                Return Me.SeparadorHuespedesHabitacionField
            End Get
            Set(ByVal value As String)
                Me.SeparadorHuespedesHabitacionField = value
            End Set
        End Property
    End Class

	<System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
	 System.Runtime.Serialization.DataContractAttribute(Name := "ClsDatosCargo", [Namespace] := "http://schemas.datacontract.org/2004/07/HotelResidente"), _
	 System.SerializableAttribute()> _
	Partial Public Class ClsDatosCargo
		Inherits Object
		Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' As in ClsDatosHabitacion, this is excluded from binary serialization, and only the data
		''' contract path fills it.
		''' </summary>
		<System.NonSerialized()> _
		Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

		''' <summary>
		''' ApiVer appears in both contracts, and each instance carries its own value, unlinked to
		''' the other class.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private ApiVerField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private CodServicioField As Integer

		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private DatosAuxField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private DescripcionServicioField As String

		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private HabitacionField As String

		''' <summary>
		''' Decimal, written by DataContractSerializer in invariant format with a point separator,
		''' so the amount does not shift with the machine culture.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private ImporteTotalField As Decimal

		''' <summary>
		''' The ticket number is a String, so leading zeros are kept as sent.
		''' </summary>
		<System.Runtime.Serialization.OptionalFieldAttribute()> _
		Private NumeroDeTicketField As String

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
			Get
				Return Me.extensionDataField
			End Get
			Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
				Me.extensionDataField = value
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property ApiVer() As Integer
			Get
				Return Me.ApiVerField
			End Get
			Set(ByVal value As Integer)
				Me.ApiVerField = value
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property CodServicio() As Integer
			Get
				Return Me.CodServicioField
			End Get
			Set(ByVal value As Integer)
				Me.CodServicioField = value
			End Set

		End Property

		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property DatosAux() As String
			Get
				Return Me.DatosAuxField
			End Get
			Set(ByVal value As String)
				Me.DatosAuxField = value
			End Set

		End Property

		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property DescripcionServicio() As String
			Get
				Return Me.DescripcionServicioField
			End Get
			Set(ByVal value As String)
				Me.DescripcionServicioField = value
			End Set

		End Property

		''' <summary>
		''' The room is a String, unlike the Integer codes, so it can hold non-numeric room labels.
		''' </summary>
		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property Habitacion() As String
			Get
				Return Me.HabitacionField
			End Get
			Set(ByVal value As String)
				Me.HabitacionField = value
			End Set
		End Property

		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property ImporteTotal() As Decimal
			Get
				Return Me.ImporteTotalField
			End Get
			Set(ByVal value As Decimal)
				Me.ImporteTotalField = value
			End Set
		End Property

		''' <summary>
		''' NumeroDeTicket comes last in alphabetical member order; any member added later is placed
		''' by its name, not by where it is declared.
		''' </summary>
		<System.Runtime.Serialization.DataMemberAttribute()> _
		Public Property NumeroDeTicket() As String
			Get
				Return Me.NumeroDeTicketField
			End Get
			Set(ByVal value As String)
				Me.NumeroDeTicketField = value
			End Set
		End Property
	End Class
End Namespace
