' Holds per-slot sales totals for the XML serializer with no split by sale type: currency, slot
' start, net and gross sales, and ticket and customer counts. It matches VentaMediasHoras without
' the sale type pair, so Order runs from 0 to 5 here. The two classes are not linked in code, and
' no sum across sale types is computed here.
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
Partial Public Class VentaMediasHorasTotales
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	''' <summary>
	''' A missing slot element leaves Date.MinValue rather than Nothing, because Date is a value
	''' type.
	''' </summary>
	Private inicioFranjaField As Date
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' Counts are Short, so a slot total above 32767 cannot be read back even when each per-type
	''' row fits.
	''' </summary>
	Private numTicketsField As Short
	
	Private numClientesField As Short
	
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
	Public Property InicioFranja() As Date
		Get
			Return Me.inicioFranjaField
		End Get
		Set
			Me.inicioFranjaField = value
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
	Public Property NumTickets() As Short
		Get
			Return Me.numTicketsField
		End Get
		Set
			Me.numTicketsField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property NumClientes() As Short
		Get
			Return Me.numClientesField
		End Get
		Set
			Me.numClientesField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
