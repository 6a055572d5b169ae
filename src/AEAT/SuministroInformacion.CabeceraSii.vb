' Two XML-serializable classes model the submission header of the SuministroInformacion schema.
' CabeceraSii carries the version, the holder and the communication type. SuministroInformacion
' wraps a single CabeceraSii, and RespuestaComunAltaType reuses the same class. As in the response
' classes, every setter stores its value and then raises PropertyChanged with the property name.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Submission header. Its element order is version, then holder, then communication type, fixed
    ''' by the Order values 0 to 2, and changing them changes the XML that is written and accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
    Public Class CabeceraSii
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iDVersionSiiField As VersionSiiType
        
        Private titularField As PersonaFisicaJuridicaESType
        
        Private tipoComunicacionField As ClaveTipoComunicacionType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property IDVersionSii() As VersionSiiType
            Get
                Return Me.iDVersionSiiField
            End Get
            Set
                Me.iDVersionSiiField = value
                Me.RaisePropertyChanged("IDVersionSii")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property Titular() As PersonaFisicaJuridicaESType
            Get
                Return Me.titularField
            End Get
            Set
                Me.titularField = value
                Me.RaisePropertyChanged("Titular")
            End Set
        End Property
        
        ''' <summary>
        ''' TipoComunicacion is the last element of the header, so any element added to the schema
        ''' after it needs Order 3 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property TipoComunicacion() As ClaveTipoComunicacionType
            Get
                Return Me.tipoComunicacionField
            End Get
            Set
                Me.tipoComunicacionField = value
                Me.RaisePropertyChanged("TipoComunicacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its only content is the header in Cabecera. When Cabecera is Nothing, XmlSerializer writes
    ''' no Cabecera element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
    Public Class SuministroInformacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private cabeceraField As CabeceraSii

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property Cabecera() As CabeceraSii
            Get
                Return Me.cabeceraField
            End Get
            Set
                Me.cabeceraField = value
                Me.RaisePropertyChanged("Cabecera")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised after every assignment, whether or not the value changed; with no subscribers,
        ''' RaiseEvent has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
