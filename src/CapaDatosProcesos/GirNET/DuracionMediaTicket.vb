' Carries one average-ticket-duration row for the XML serializer, keyed by sale type, cashier and
' period, each given as an id string with a matching name string. Only DuracionMedia is numeric,
' and the ids are strings, so values such as "07" and "7" stay distinct. Each property maps one to
' one onto a private field with no checks, and Order 0 to 6 sets the element sequence both on
' write and on read.
Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GirNET
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://mapal0001.net/")>  _
Partial Public Class DuracionMediaTicket
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private tipoVentaIdField As String
	
	Private tipoVentaField As String
	
	Private cajeroIdField As String
	
	Private nombreCajeroField As String
	
	''' <summary>
	''' An Integer, so a fractional value in the XML fails to deserialize, and an absent element
	''' leaves 0. This class does not fix the unit of the value.
	''' </summary>
	Private duracionMediaField As Integer
	
	Private periodoIdField As String
	
	Private nombrePeriodoField As String
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
	Public Property TipoVentaId() As String
		Get
			Return Me.tipoVentaIdField
		End Get
		Set
			Me.tipoVentaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
	Public Property TipoVenta() As String
		Get
			Return Me.tipoVentaField
		End Get
		Set
			Me.tipoVentaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property CajeroId() As String
		Get
			Return Me.cajeroIdField
		End Get
		Set
			Me.cajeroIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property NombreCajero() As String
		Get
			Return Me.nombreCajeroField
		End Get
		Set
			Me.nombreCajeroField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property DuracionMedia() As Integer
		Get
			Return Me.duracionMediaField
		End Get
		Set
			Me.duracionMediaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property PeriodoId() As String
		Get
			Return Me.periodoIdField
		End Get
		Set
			Me.periodoIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property NombrePeriodo() As String
		Get
			Return Me.nombrePeriodoField
		End Get
		Set
			Me.nombrePeriodoField = value
		End Set
	End Property
	
	''' <summary>
	''' Declared to satisfy INotifyPropertyChanged; no setter here raises it, so listeners get no
	''' change notices from this class.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
