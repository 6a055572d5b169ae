' Holds one centre's row as the XML serializer reads and writes it: an integer id plus two
' strings, written as elements in the class's XML namespace in the sequence fixed by each Order
' value. The element names are the property names exactly, here in lower camel case, so renaming a
' property changes the XML it reads and writes.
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
Partial Public Class Centro
	Implements System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Stays 0 when the element is absent from the XML being read, so 0 cannot be told apart from a
	''' missing id.
	''' </summary>
	Private restauranteIdField As Integer
	
	Private restauranteField As String
	
	Private codigoInternoField As String
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
	Public Property restauranteId() As Integer
		Get
			Return Me.restauranteIdField
		End Get
		Set
			Me.restauranteIdField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
	Public Property restaurante() As String
		Get
			Return Me.restauranteField
		End Get
		Set
			Me.restauranteField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
	Public Property codigoInterno() As String
		Get
			Return Me.codigoInternoField
		End Get
		Set
			Me.codigoInternoField = value
		End Set
	End Property
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
End Namespace
