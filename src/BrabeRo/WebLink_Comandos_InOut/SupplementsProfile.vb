' Serializable profile containers that group supplements under an Id and Name. Each constructor
' starts with an empty list, so Supplements is not Nothing on a new instance.
Imports System
Imports System.Collections.Generic

Namespace WebLink_Comandos_InOut
    <Serializable()>
    Public Class SupplementsProfile
        Public Sub New()
            Supplements = New List(Of Supplement)()
        End Sub

        Public Property Id As Integer
        Public Property Name As String
        Public Property Supplements As List(Of Supplement)
    End Class

    <Serializable()>
    Public Class POSSupplementsProfile
        Implements ISupplementsProfile

        ''' <summary>
        ''' Assigning a List(Of SupplementDataType) to an IEnumerable(Of IExportSupplementDataType)
        ''' property relies on IEnumerable covariance. Callers must cast or replace the sequence to
        ''' add items.
        ''' </summary>
        Public Sub New()
            Supplements = New List(Of SupplementDataType)()
        End Sub

        Public Property Id As Decimal Implements ISupplementsProfile.Id
        Public Property Name As String Implements ISupplementsProfile.Name
        Public Property Supplements As IEnumerable(Of IExportSupplementDataType) Implements ISupplementsProfile.Supplements
    End Class


    <Serializable()>
    Public Class EccommerceSupplementsProfile
        Public Sub New()
            Supplements = New List(Of ECommerceSupplementDataType)()
        End Sub

        Public Property Id As Decimal
        Public Property Name As String
        Public Property Supplements As IEnumerable(Of ECommerceSupplementDataType)
    End Class
End Namespace
