Namespace WebLink_ComandosEncriptados_InOut

    <Serializable>
    Public Class BasePlanningInformation_Weblink
        Public Property PlanningCode As Long
        Public Property PlanningDescription As String
    End Class


    ''' <summary>
    ''' Hora and Linea are typed Object, so any value fits and readers must check the runtime type.
    ''' </summary>
    Public Class StructUsosPlanningPeluquerias

        ' alias Hora
        Public Property Hora As Object

        ' alias Operario
        '   NIF con el que identificar a un empleado
        Public Property NIF As String

        ' alias Cliente
        Public Property Linea As Object

    End Class

End Namespace
