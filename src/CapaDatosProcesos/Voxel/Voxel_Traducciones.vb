' Two xsd-generated enums whose members take default values from 0, so an unset field reads as Fax
' or NotSpecified.
Imports System.CodeDom.Compiler

Namespace Voxel
    <Serializable()> _
    <GeneratedCode("xsd", "2.0.50727.3038")> _
    Public Enum EPhoneTypeERP
        Fax
        Phone
    End Enum

    <Serializable()>
    <GeneratedCode("xsd", "2.0.50727.3038")>
    Public Enum ePaymentAction
        NotSpecified
        Remitted
        Paid
    End Enum

End Namespace
