Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Instrucción adiciona para el beneficiario
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class InstructionForCreditorAgent1

    ''' <summary>
    ''' Instruction3Code is an enum, so Cd is always written. An unset value goes out as the enum's
    ''' zero member.
    ''' </summary>
    Private _cd As Instruction3Code

    ''' <summary>
    ''' InstrInf takes 1 to 140 characters when validated. Leave it Nothing to omit it, because an
    ''' empty string fails MinLength(1).
    ''' </summary>
    Private _instrInf As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Código que identifica la instrucción.
    ''' </summary>
    Public Property Cd() As Instruction3Code
        Get
            Return Me._cd
        End Get
        Set(value As Instruction3Code)
            Me._cd = value
        End Set
    End Property

    ''' <summary>
    ''' Información adicional adicional. No se limita a identificadores SWIFT (DraftPayment, HoldPayment). Opcional
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(140)> _
    <StringLengthAttribute(140, MinimumLength:=1)> _
    Public Property InstrInf() As String
        Get
            Return Me._instrInf
        End Get
        Set(value As String)
            Me._instrInf = value
        End Set
    End Property
End Class

End Namespace
