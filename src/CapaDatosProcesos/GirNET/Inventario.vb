' Describes one product's stock movement line for the XML serializer: currency, product id and
' name, purchase price, then decimal quantities for purchases, transfers in and out, waste and
' theoretical consumption. Every member is a plain stored value, and no arithmetic links them, so
' any balance such as the closing stock is read as sent and never derived here. ExistenciaFinal is
' the only nullable member, so it can express "no count" separately from zero.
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
Partial Public Class Inventario
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	''' <summary>
	''' The name is also the XML element name, so the other side must use PropductoId exactly;
	''' renaming the property would break that match.
	''' </summary>
	Private propductoIdField As String
	
	Private productoField As String
	
	Private tarifaCompraField As Decimal
	
	''' <summary>
	''' Nullable Decimal, so a closing stock that was never counted can be Nothing rather than 0.
	''' </summary>
	Private existenciaFinalField? As Decimal
	
	Private comprasField As Decimal
	
	Private traspasoEntradaField As Decimal
	
	Private traspasoSalidaField As Decimal
	
	Private desperdicioField As Decimal
	
	Private consumoTeoricoField As Decimal
	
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
	Public Property PropductoId() As String
		Get
			Return Me.propductoIdField
		End Get
		Set
			Me.propductoIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property Producto() As String
		Get
			Return Me.productoField
		End Get
		Set
			Me.productoField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property TarifaCompra() As Decimal
		Get
			Return Me.tarifaCompraField
		End Get
		Set
			Me.tarifaCompraField = value
		End Set
	End Property
	
	''' <summary>
	''' IsNullable:=true makes a Nothing value write an element marked xsi:nil instead of dropping
	''' it, and such an element reads back as Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
	Public Property ExistenciaFinal() As Decimal?
		Get
			Return Me.existenciaFinalField
		End Get
		Set
			Me.existenciaFinalField = value
		End Set
	End Property
	
	''' <summary>
	''' Non-nullable Decimals like this one are always written, and they read as 0 when their
	''' element is absent.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
	Public Property Compras() As Decimal
		Get
			Return Me.comprasField
		End Get
		Set
			Me.comprasField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
	Public Property TraspasoEntrada() As Decimal
		Get
			Return Me.traspasoEntradaField
		End Get
		Set
			Me.traspasoEntradaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
	Public Property TraspasoSalida() As Decimal
		Get
			Return Me.traspasoSalidaField
		End Get
		Set
			Me.traspasoSalidaField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
	Public Property Desperdicio() As Decimal
		Get
			Return Me.desperdicioField
		End Get
		Set
			Me.desperdicioField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
	Public Property ConsumoTeorico() As Decimal
		Get
			Return Me.consumoTeoricoField
		End Get
		Set
			Me.consumoTeoricoField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
