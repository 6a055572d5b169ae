' Holds one tax line of sales for the XML serializer: sale type, currency, net and gross sales,
' tax amount and tax rate, first and last ticket ids, a tax code and an invoice count. The amounts
' are stored independently, and nothing here derives Iva from VentaNeta and TipoIva, so a caller
' that changes one must update the others itself. The ticket range is held as two strings with no
' ordering check.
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
Partial Public Class VentaIva
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private tipoVentaIdField As String
	
	Private monedaIdField As String
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	Private ivaField As Decimal
	
	''' <summary>
	''' A plain Decimal with no range check; its scale, percent or fraction, is whatever the sender
	''' used.
	''' </summary>
	Private tipoIvaField As Decimal
	
	''' <summary>
	''' Strings, so any ordering of the range is textual: "10" sorts before "9".
	''' </summary>
	Private ticketInicialField As String
	
	Private ticketFinalField As String
	
	Private codigoImpuestoField As String
	
	''' <summary>
	''' A Short, so more than 32767 invoices in one line fails to deserialize, and an absent element
	''' leaves 0.
	''' </summary>
	Private numeroFacturasField As Short
	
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
	Public Property MonedaId() As String
		Get
			Return Me.monedaIdField
		End Get
		Set
			Me.monedaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property VentaNeta() As Decimal
		Get
			Return Me.ventaNetaField
		End Get
		Set
			Me.ventaNetaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property VentaBruta() As Decimal
		Get
			Return Me.ventaBrutaField
		End Get
		Set
			Me.ventaBrutaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property Iva() As Decimal
		Get
			Return Me.ivaField
		End Get
		Set
			Me.ivaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property TipoIva() As Decimal
		Get
			Return Me.tipoIvaField
		End Get
		Set
			Me.tipoIvaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property TicketInicial() As String
		Get
			Return Me.ticketInicialField
		End Get
		Set
			Me.ticketInicialField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
	Public Property TicketFinal() As String
		Get
			Return Me.ticketFinalField
		End Get
		Set
			Me.ticketFinalField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
	Public Property CodigoImpuesto() As String
		Get
			Return Me.codigoImpuestoField
		End Get
		Set
			Me.codigoImpuestoField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
	Public Property NumeroFacturas() As Short
		Get
			Return Me.numeroFacturasField
		End Get
		Set
			Me.numeroFacturasField = value
		End Set
	End Property
	
	''' <summary>
	''' Nothing in this class raises the event; the setters only store values.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
