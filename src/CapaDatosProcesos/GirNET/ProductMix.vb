' Holds one sold-article line for the XML serializer: currency, article id and name, net and gross
' sales, ticket count, quantity, theoretical cost, and the waiter's id and name. Each value is
' stored as received, and no margin or per-ticket figure is computed here. Every element carries
' an Order, and XmlSerializer rejects a type where only some elements do, so any new property
' needs an Order as well.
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
Partial Public Class ProductMix
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	Private articuloIdField As String
	
	Private articuloField As String
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' Decimal here, unlike the Short ticket counts in the sales classes, so fractional or large
	''' counts pass through without overflow.
	''' </summary>
	Private numTicketsField As Decimal
	
	Private cantidadField As Decimal
	
	Private costeTeoricoField As Decimal
	
	Private camareroIdField As String
	
	Private camareroField As String
	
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
	Public Property ArticuloId() As String
		Get
			Return Me.articuloIdField
		End Get
		Set
			Me.articuloIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property Articulo() As String
		Get
			Return Me.articuloField
		End Get
		Set
			Me.articuloField = value
		End Set
	End Property
	
	''' <summary>
	''' Net and gross are independent fields, and nothing here checks that gross is at least net;
	''' for example, 10 net with 12.10 gross is kept exactly as given.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property VentaNeta() As Decimal
		Get
			Return Me.ventaNetaField
		End Get
		Set
			Me.ventaNetaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property VentaBruta() As Decimal
		Get
			Return Me.ventaBrutaField
		End Get
		Set
			Me.ventaBrutaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property NumTickets() As Decimal
		Get
			Return Me.numTicketsField
		End Get
		Set
			Me.numTicketsField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property Cantidad() As Decimal
		Get
			Return Me.cantidadField
		End Get
		Set
			Me.cantidadField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
	Public Property CosteTeorico() As Decimal
		Get
			Return Me.costeTeoricoField
		End Get
		Set
			Me.costeTeoricoField = value
		End Set
	End Property
	
	''' <summary>
	''' The waiter pair is last in element order, so the article fields come first in each written
	''' row.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
	Public Property CamareroId() As String
		Get
			Return Me.camareroIdField
		End Get
		Set
			Me.camareroIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
	Public Property Camarero() As String
		Get
			Return Me.camareroField
		End Get
		Set
			Me.camareroField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
