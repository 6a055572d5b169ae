' Carries the sales for one time slot and sale type for the XML serializer: currency, sale type id
' and name, slot start, net and gross sales, and ticket and customer counts. A slot is identified
' only by its start time, and its length is not stored, so consumers must know which slot width is
' in use. Values are plain stored fields written in Order 0 to 7.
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
Partial Public Class VentaMediasHoras
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	Private tipoVentaIdField As String
	
	Private tipoVentaField As String
	
	''' <summary>
	''' The slot start is a full Date, so rows for the same clock time on different days stay
	''' distinct, and its Kind affects the written offset.
	''' </summary>
	Private inicioFranjaField As Date
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' Short counts cap at 32767 per slot; a larger value in the XML makes deserialization fail
	''' rather than wrap.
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
	Public Property TipoVenta() As String
		Get
			Return Me.tipoVentaField
		End Get
		Set
			Me.tipoVentaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property InicioFranja() As Date
		Get
			Return Me.inicioFranjaField
		End Get
		Set
			Me.inicioFranjaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property VentaNeta() As Decimal
		Get
			Return Me.ventaNetaField
		End Get
		Set
			Me.ventaNetaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property VentaBruta() As Decimal
		Get
			Return Me.ventaBrutaField
		End Get
		Set
			Me.ventaBrutaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property NumTickets() As Short
		Get
			Return Me.numTicketsField
		End Get
		Set
			Me.numTicketsField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
	Public Property NumClientes() As Short
		Get
			Return Me.numClientesField
		End Get
		Set
			Me.numClientesField = value
		End Set
	End Property
	
	''' <summary>
	''' Declared only to meet INotifyPropertyChanged; these setters never raise it.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
