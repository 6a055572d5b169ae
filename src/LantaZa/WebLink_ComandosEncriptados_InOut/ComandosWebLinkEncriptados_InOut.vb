' Serializable request and response shapes for the web link, mostly in input/output pairs:
' deleting a planning element, checking whether planning edit mode is allowed, sending an
' appointment reminder, listing departments and articles, and getting duplicate parameters. Each
' output pairs its result with an ErrorMessage. PlanningInformation_Weblink nests a configuration,
' the planning elements and the cancellation reasons. Elements are placed by a column and a row
' span, and the add, modify and delete shapes reuse that placement.
Imports LantaZa.WebLink_Enums

Imports BrabeRo.WebLink_Comandos_InOut



Namespace WebLink_ComandosEncriptados_InOut
    <Serializable>
    Public Class wsInputDeletePlanningElement
        Property PlanningCode As Long
        ''' <summary>
        ''' Nullable, so a request can omit the date. QueryDate in wsInputSendAppointmentReminder is
        ''' a plain Date, so if it is not set it holds Date's minimum value.
        ''' </summary>
        Property ModificationDate As Date?
        Property PlanningElement As DeletePlanningElement_Weblink
    End Class

    <Serializable>
    Public Class wsOutputDeletePlanningElement
        Property Deleted As Boolean
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so a response that never records an error
        ''' still carries a usable message; the other output classes above the duplicate-parameter
        ''' pair do the same.
        ''' </summary>
        Property ErrorMessage As String = ""
    End Class


    <Serializable>
    Public Class wsInputModeEditAllowedPlanningPeluquerias
        Property PlanningCode As Long
        Property QueryDate As Date?
    End Class

    <Serializable>
    Public Class wsOutputModeEditAllowedPlanningPeluquerias
        Property Allowed As Boolean
        Property ErrorMessage As String = ""
    End Class

    <Serializable>
    Public Class wsInputSendAppointmentReminder
        Property PlanningCode As Long
        Property QueryDate As Date
        Property PlanningElement As PlanningElement_Weblink
        Property NotificationType As EnumTipoNotificacionCliente_Weblink
    End Class

    <Serializable>
    Public Class wsOutputSendAppointmentReminder
        Property Sended As Boolean
        Property ErrorMessage As String = ""
    End Class

    ''' <summary>
    ''' Has no members, so the request carries no parameters of its own.
    ''' </summary>
    <Serializable>
    Public Class wsInputGetDepartmentsPlanningPeluquerias
    End Class

    <Serializable>
    Public Class wsOutputGetDepartmentsPlanningPeluquerias
        ''' <summary>
        ''' Created with the instance, so a new response has an empty list to fill instead of
        ''' Nothing.
        ''' </summary>
        Property Departments As New List(Of DepartamentoPerfil)
        Property ErrorMessage As String = ""
    End Class

    <Serializable>
    Public Class wsInputGetArticlesPlanningPeluquerias
        Property DepartmentCode As Integer
    End Class

    <Serializable>
    Public Class wsOutputGetArticlesPlanningPeluquerias
        Property Articles As New List(Of ArticleButtonData)
        Property ErrorMessage As String = ""
    End Class

    <Serializable>
    Public Class PlanningInformation_Weblink
        Inherits BasePlanningInformation_Weblink
        Property Configuration As PlanningConfiguration_Weblink
        ''' <summary>
        ''' Both lists start empty on a newly constructed object, so code can add to or loop over
        ''' them without a null check.
        ''' </summary>
        Property PlanningElements As List(Of PlanningElement_Weblink) = New List(Of PlanningElement_Weblink)
        Property CancellationReasons As List(Of CancellationReason_Weblink) = New List(Of CancellationReason_Weblink)
    End Class

    <Serializable>
    Public Class BasePlanningInformation_Weblink
        Property Code As Long
        Property Description As String
    End Class

    <Serializable>
    Public Class PlanningConfiguration_Weblink
        Property ColumnsDefinition As List(Of String) = New List(Of String)
        Property RowsDefinition As List(Of String) = New List(Of String)
        Property AllowedToSendEnails As Boolean
    End Class

    <Serializable>
    Public Class PlanningElement_Weblink
        Property Type As EnumTipoElementoPlanning_Weblink
        Property Column As Integer
        ''' <summary>
        ''' An element occupies rows InitialRow through FinalRow within a single Column.
        ''' </summary>
        Property InitialRow As Integer
        Property FinalRow As Integer
        Property Text As String
        Property AllowMove As Boolean
        Property AllowEdit As Boolean
        Property AllowQuery As Boolean
        Property AllowDelete As Boolean
        Property CustemorCode As Long
        Property CustmoerName As String
        Property Articles As List(Of PlanningElement_ArticleOrderLine) = New List(Of PlanningElement_ArticleOrderLine)
    End Class

    <Serializable>
    Public Class AddPlanningElement_Weblink
        Inherits PlanningElement_Weblink
        Property EmployeeEmail As String
    End Class

    ''' <summary>
    ''' Does not inherit PlanningElement_Weblink: only Type, Column and the row span locate the
    ''' element, and it adds the cancellation reason and the employee email for the deletion.
    ''' </summary>
    <Serializable>
    Public Class DeletePlanningElement_Weblink
        Property Type As EnumTipoElementoPlanning_Weblink
        Property Column As Integer
        Property InitialRow As Integer
        Property FinalRow As Integer
        Property CancelationReason As CancellationReason_Weblink
        Property EmployeeEmail As String
    End Class

    ''' <summary>
    ''' Holds both the inherited Column and row span and the New* fields, so one object carries two
    ''' positions for the element.
    ''' </summary>
    <Serializable>
    Public Class ModifyPlanningElement_Weblink
        Inherits PlanningElement_Weblink
        Property EmployeeEmail As String
        Property NewColumn As Integer
        Property NewInitialRow As Integer
        Property NewFinalRow As Integer
    End Class

    <Serializable>
    Public Class CancellationReason_Weblink
        Property Code As Integer
        Property Description As String
    End Class

    <Serializable>
    Public Class PlanningElement_ArticleOrderLine
        Property ArtCode As Long
        Property ArtDesciption As String = String.Empty
        ''' <summary>
        ''' A plain Integer, so a line built without setting it has zero units.
        ''' </summary>
        Property Units As Integer
    End Class


    <Serializable>
    Public Class wsInputGetDuplicateParameters
        ''' <summary>
        ''' Public fields rather than properties, unlike the classes above.
        ''' </summary>
        Public EntityType As WebLinkTableType
    End Class

    <Serializable>
    Public Class wsOutputGetDuplicateParameters
        ''' <summary>
        ''' Has no initializer, so unlike the other outputs this message is Nothing until something
        ''' assigns it.
        ''' </summary>
        Public ErrorMessage As String
        ''' <summary>
        ''' Created with the instance, so a new response already has a column dictionary to fill.
        ''' </summary>
        Public Columns As New RenverelGridColumnDictionary
    End Class


End Namespace
