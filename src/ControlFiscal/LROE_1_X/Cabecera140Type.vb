' Carries the header values for a 140 model submission as an XML-serializable class in the
' TiposComplejos schema namespace. It holds model, chapter, subchapter, operation, version, year
' and the obliged party. Each property maps to one unqualified child element, and no setter
' validates or links its value to another. The obliged party is a NIFPersonaType, so the NIF and
' name are nested one level deeper.
Imports System.Xml.Serialization

Namespace LROE_1_X
''' <summary>
''' Because IsNullable is set on the root, serializing a Nothing header writes an element marked
''' xsi:nil instead of omitting it.
''' </summary>
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=true)>  _
Public Class Cabecera140Type
    
    ''' <summary>
    ''' The enum fields are value types, so they are always written, even if never set. An unset
    ''' field serializes the enum's zero value, which the enum must define or serialization fails.
    ''' </summary>
    Private modeloField As Modelo140Enum
    
    Private capituloField As CapituloModelo140Enum
    
    Private subcapituloField As SubcapituloModelo140Enum
    
    Private operacionField As OperacionEnum
    
    Private versionField As IDVersionEnum
    
    ''' <summary>
    ''' Ejercicio is a plain Integer with no range check. An unset header writes 0, and any value
    ''' the caller assigns is written unchanged.
    ''' </summary>
    Private ejercicioField As Integer
    
    ''' <summary>
    ''' This is the only reference-typed field here. If it is left Nothing, no ObligadoTributario
    ''' element is written, while all the value-typed siblings still appear.
    ''' </summary>
    Private obligadoTributarioField As NIFPersonaType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Modelo() As Modelo140Enum
        Get
            Return Me.modeloField
        End Get
        Set
            Me.modeloField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Capitulo() As CapituloModelo140Enum
        Get
            Return Me.capituloField
        End Get
        Set
            Me.capituloField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Subcapitulo() As SubcapituloModelo140Enum
        Get
            Return Me.subcapituloField
        End Get
        Set
            Me.subcapituloField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Operacion() As OperacionEnum
        Get
            Return Me.operacionField
        End Get
        Set
            Me.operacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Version() As IDVersionEnum
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Ejercicio() As Integer
        Get
            Return Me.ejercicioField
        End Get
        Set
            Me.ejercicioField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ObligadoTributario() As NIFPersonaType
        Get
            Return Me.obligadoTributarioField
        End Get
        Set
            Me.obligadoTributarioField = value
        End Set
    End Property
End Class
End Namespace
