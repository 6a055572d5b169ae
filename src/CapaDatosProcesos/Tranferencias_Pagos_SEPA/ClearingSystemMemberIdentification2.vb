Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Identificación de la entidad miembro de un sistema de compensación.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class ClearingSystemMemberIdentification2

    ''' <summary>
    ''' ClrSysId is a choice object. Leaving it Nothing omits the element, and MmbId is still
    ''' written on its own.
    ''' </summary>
    Private _clrSysId As ClearingSystemIdentification2Choice

    ''' <summary>
    ''' MmbId takes 1 to 35 characters when validated. Nothing passes and leaves the element out,
    ''' while an empty string fails MinLength(1).
    ''' </summary>
    Private _mmbId As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Identificador del sistema de compensación. (Tabla 12)
    ''' </summary>
    Public Property ClrSysId() As ClearingSystemIdentification2Choice
        Get
            Return Me._clrSysId
        End Get
        Set(value As ClearingSystemIdentification2Choice)
            Me._clrSysId = value
        End Set
    End Property

    ''' <summary>
    ''' Identificador asignado por el sistema de compensación. (Tabla 31)
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property MmbId() As String
        Get
            Return Me._mmbId
        End Get
        Set(value As String)
            Me._mmbId = value
        End Set
    End Property
End Class

End Namespace
