' Holds one total-sales row for the XML serializer: currency, net and gross sales, ticket and
' customer counts, then sale type id and name. The sale type pair comes last here, at Order 5 and
' 6, whereas in the slot rows it follows the currency, so the written element sequence differs
' between these classes. Nothing is computed, and each property stores its value as it is.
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
Partial Public Class VentaTotal
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	''' <summary>
	''' Decimal amounts serialize in invariant form, with a point as the decimal separator, whatever
	''' the thread culture.
	''' </summary>
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' A Short, so a total above 32767 tickets cannot be read back; VentaNeta and the counts are
	''' not checked against each other.
	''' </summary>
	Private numTicketsField As Short
	
	Private numClientesField As Short
	
	Private tipoVentaIdField As String
	
	Private tipoVentaField As String
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
	Public Property MonedaId() As String
		Get
			Return Me.monedaIdField
		End Get
		Set
			Me.monedaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
	Public Property VentaNeta() As Decimal
		Get
			Return Me.ventaNetaField
		End Get
		Set
			Me.ventaNetaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property VentaBruta() As Decimal
		Get
			Return Me.ventaBrutaField
		End Get
		Set
			Me.ventaBrutaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property NumTickets() As Short
		Get
			Return Me.numTicketsField
		End Get
		Set
			Me.numTicketsField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property NumClientes() As Short
		Get
			Return Me.numClientesField
		End Get
		Set
			Me.numClientesField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property TipoVentaId() As String
		Get
			Return Me.tipoVentaIdField
		End Get
		Set
			Me.tipoVentaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property TipoVenta() As String
		Get
			Return Me.tipoVentaField
		End Get
		Set
			Me.tipoVentaField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
