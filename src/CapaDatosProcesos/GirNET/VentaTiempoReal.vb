' Carries one real-time sales row for the XML serializer: currency, sale type id, slot start, net
' and gross sales, and ticket and customer counts. Unlike VentaMediasHoras, it holds the sale type
' id without its name, so Order runs from 0 to 6. Every member is a plain stored value with no
' validation.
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
Partial Public Class VentaTiempoReal
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	''' <summary>
	''' Only the id is kept here; a display name has to come from another source.
	''' </summary>
	Private tipoVentaIdField As String
	
	''' <summary>
	''' Date is a value type, so its Kind decides the written offset and an absent element reads as
	''' Date.MinValue.
	''' </summary>
	Private inicioFranjaField As Date
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' Short counts: a value above 32767 makes the XML read fail, and an absent element leaves 0.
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
	Public Property TipoVentaId() As String
		Get
			Return Me.tipoVentaIdField
		End Get
		Set
			Me.tipoVentaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property InicioFranja() As Date
		Get
			Return Me.inicioFranjaField
		End Get
		Set
			Me.inicioFranjaField = value
		End Set
	End Property
	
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
	Public Property NumTickets() As Short
		Get
			Return Me.numTicketsField
		End Get
		Set
			Me.numTicketsField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property NumClientes() As Short
		Get
			Return Me.numClientesField
		End Get
		Set
			Me.numClientesField = value
		End Set
	End Property
	
	''' <summary>
	''' Satisfies INotifyPropertyChanged only; the setters in this class do not raise it.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
