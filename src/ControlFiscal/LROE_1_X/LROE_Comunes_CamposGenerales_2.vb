' Declares the header for a 240 model submission and NIFPersonaType, the name-and-identifier pair
' that both header classes use for their obliged party. Both are XML-serializable classes in the
' TiposComplejos schema namespace. Each property maps to one unqualified child element.
' Cabecera240Type has the same shape as Cabecera140Type and differs only in its Modelo, Capitulo
' and Subcapitulo enum types. Values pass through the properties unchecked, so checking them is
' left to whoever fills the objects or reads the XML.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace LROE_1_X
    ''' <summary>
    ''' The root attribute with IsNullable lets a Cabecera240Type be the document element.
    ''' Serializing a Nothing instance writes it marked xsi:nil rather than leaving it out.
    ''' </summary>
    <System.Serializable>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=true)>  _
    Public Class Cabecera240Type
        
        ''' <summary>
        ''' Modelo, Capitulo and Subcapitulo use the 240 enums, so 140 values cannot be assigned
        ''' here without a conversion. Like the other enums, they are value types and are always
        ''' written, even when unset.
        ''' </summary>
        Private modeloField As Modelo240Enum
        
        Private capituloField As CapituloModelo240Enum
        
        Private subcapituloField As SubcapituloModelo240Enum
        
        Private operacionField As OperacionEnum
        
        Private versionField As IDVersionEnum
        
        ''' <summary>
        ''' Ejercicio has no range check. An unset header writes 0.
        ''' </summary>
        Private ejercicioField As Integer
        
        ''' <summary>
        ''' If left Nothing, no ObligadoTributario element is written. When set, its NIF and
        ''' ApellidosNombreRazonSocial appear as nested child elements.
        ''' </summary>
        Private obligadoTributarioField As NIFPersonaType
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Modelo() As Modelo240Enum
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Capitulo() As CapituloModelo240Enum
            Get
                Return Me.capituloField
            End Get
            Set
                Me.capituloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Subcapitulo() As SubcapituloModelo240Enum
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
    
    ''' <summary>
    ''' NIFPersonaType has no root attribute, so it only appears nested, as ObligadoTributario in
    ''' either header. Both fields are strings written as unqualified child elements in declaration
    ''' order.
    ''' </summary>
    <System.Serializable>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
    Public Class NIFPersonaType
        
        ''' <summary>
        ''' The NIF is stored exactly as given: no format, length or checksum check happens here.
        ''' Nothing omits the element, while an empty string writes an empty NIF element.
        ''' </summary>
        Private nIFField As String
        
        Private apellidosNombreRazonSocialField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property NIF() As String
            Get
                Return Me.nIFField
            End Get
            Set
                Me.nIFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is written unchanged. Nothing omits the element, and an empty string produces
        ''' an empty element, so the two cases differ in the output XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me.apellidosNombreRazonSocialField
            End Get
            Set
                Me.apellidosNombreRazonSocialField = value
            End Set
        End Property
    End Class
    
End Namespace
