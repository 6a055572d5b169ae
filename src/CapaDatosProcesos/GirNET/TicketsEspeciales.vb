' Describes one special ticket for the XML serializer: currency, type code, id and timestamp, net
' and gross amounts with and without discount, a free-text detail, then id and name pairs for
' period, cashier, terminal and sale type. Values are stored as given with no cross-field checks.
' The seventeen elements are written and expected in Order 0 to 16, and their names follow the
' property names.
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
Partial Public Class TicketsEspeciales
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	''' <summary>
	''' A Short type code: values outside -32768 to 32767 fail to deserialize, and a missing element
	''' leaves 0, which then reads as a type code of 0.
	''' </summary>
	Private tipoTicketField As Short
	
	Private ticketIdField As String
	
	''' <summary>
	''' Date is written as an xs:dateTime, and its Kind decides whether an offset or Z is added, so
	''' a Local value and a Utc value for the same instant produce different text.
	''' </summary>
	Private fechaHoraTicketField As Date
	
	Private ventaNetaField As Decimal
	
	Private ventaBrutaField As Decimal
	
	''' <summary>
	''' Kept apart from VentaNeta, and nothing here computes one from the other, so both must be set
	''' before writing; otherwise the unset one is written as 0.
	''' </summary>
	Private ventaNetaDescontadaField As Decimal
	
	Private ventaBrutaDescontadaField As Decimal
	
	''' <summary>
	''' Free text; a Nothing value is left out of the written XML rather than written as an empty
	''' element.
	''' </summary>
	Private detalleTicketField As String
	
	Private periodoIdField As String
	
	Private nombrePeriodoField As String
	
	Private cajeroIdField As String
	
	Private nombreCajeroField As String
	
	''' <summary>
	''' Terminal id and name are separate strings with no link checked between them.
	''' </summary>
	Private tpvIdField As String
	
	Private nombreTpvField As String
	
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
	Public Property TipoTicket() As Short
		Get
			Return Me.tipoTicketField
		End Get
		Set
			Me.tipoTicketField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property TicketId() As String
		Get
			Return Me.ticketIdField
		End Get
		Set
			Me.ticketIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property FechaHoraTicket() As Date
		Get
			Return Me.fechaHoraTicketField
		End Get
		Set
			Me.fechaHoraTicketField = value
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
	Public Property VentaNetaDescontada() As Decimal
		Get
			Return Me.ventaNetaDescontadaField
		End Get
		Set
			Me.ventaNetaDescontadaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
	Public Property VentaBrutaDescontada() As Decimal
		Get
			Return Me.ventaBrutaDescontadaField
		End Get
		Set
			Me.ventaBrutaDescontadaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
	Public Property DetalleTicket() As String
		Get
			Return Me.detalleTicketField
		End Get
		Set
			Me.detalleTicketField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
	Public Property PeriodoId() As String
		Get
			Return Me.periodoIdField
		End Get
		Set
			Me.periodoIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
	Public Property NombrePeriodo() As String
		Get
			Return Me.nombrePeriodoField
		End Get
		Set
			Me.nombrePeriodoField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
	Public Property CajeroId() As String
		Get
			Return Me.cajeroIdField
		End Get
		Set
			Me.cajeroIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
	Public Property NombreCajero() As String
		Get
			Return Me.nombreCajeroField
		End Get
		Set
			Me.nombreCajeroField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
	Public Property TpvId() As String
		Get
			Return Me.tpvIdField
		End Get
		Set
			Me.tpvIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
	Public Property NombreTpv() As String
		Get
			Return Me.nombreTpvField
		End Get
		Set
			Me.nombreTpvField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
	Public Property TipoVentaId() As String
		Get
			Return Me.tipoVentaIdField
		End Get
		Set
			Me.tipoVentaIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
	Public Property TipoVenta() As String
		Get
			Return Me.tipoVentaField
		End Get
		Set
			Me.tipoVentaField = value
		End Set
	End Property
	
	''' <summary>
	''' Required by INotifyPropertyChanged; the setters above assign their fields directly and do
	''' not raise it.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
