' Stores one payment-method line for the XML serializer: currency, method id and name, a group
' code and an amount. The fields are independent of one another and are written in Order 0 to 4,
' with element names equal to the property names.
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
Partial Public Class VentaMediosPago
	Implements System.ComponentModel.INotifyPropertyChanged
	
	Private monedaIdField As String
	
	Private nombreIdField As String
	
	Private nombreField As String
	
	''' <summary>
	''' A Short group code; an absent element leaves 0, which cannot be told apart from a real group
	''' 0.
	''' </summary>
	Private grupoField As Short
	
	''' <summary>
	''' Decimal keeps amounts exact in base ten, so summing lines of 0.10 and 0.20 gives exactly
	''' 0.30.
	''' </summary>
	Private cantidadField As Decimal
	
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
	Public Property NombreId() As String
		Get
			Return Me.nombreIdField
		End Get
		Set
			Me.nombreIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property Nombre() As String
		Get
			Return Me.nombreField
		End Get
		Set
			Me.nombreField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
	Public Property Grupo() As Short
		Get
			Return Me.grupoField
		End Get
		Set
			Me.grupoField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
	Public Property Cantidad() As Decimal
		Get
			Return Me.cantidadField
		End Get
		Set
			Me.cantidadField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
