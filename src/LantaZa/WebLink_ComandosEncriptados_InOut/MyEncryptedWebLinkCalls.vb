' Defines the serializable data classes passed in and out of the web link calls: publication
' profiles and publications, sync sends, point-of-sale payment and tax lines, and hair salon
' plannings. Each call pairs an input class carrying its parameters with an output class carrying
' the result and an ErrorMessage. Input classes with no members stand for calls that take no
' parameters. Output classes hold lists or nested objects defined here or in the planning file, so
' a caller fills the input, sends it, and reads the result fields back from the matching output.
Namespace WebLink_ComandosEncriptados_InOut

    ''' <summary>
    ''' The Serializable attribute lets the runtime serialize this class. Each class in the file
    ''' carries it.
    ''' </summary>
    <Serializable>
    Public Class POSDocumentPayment
        Public Property TenderId As Integer
        ''' <summary>
        ''' Starts non-Nothing, so a payment that never had its tender name set can still be read
        ''' without a null check.
        ''' </summary>
        Public Property TenderName As String = ""
        Public Property Amount As Decimal
        ''' <summary>
        ''' Brackets are needed because Date is a Visual Basic keyword. The initializer sets a fixed
        ''' literal instead of Date.MinValue, so an unset payment date carries that literal.
        ''' </summary>
        Public Property [Date] As Date = #01/01/1900#
    End Class

    <Serializable>
    Public Class POSDocumentVAT
        ''19/04/2024
        Public Property Percentage As Decimal
        Public Property [Base] As Decimal
        Public Property Amount As Decimal
    End Class

    ''' <summary>
    ''' Has no members because the profile listing call takes no parameters. The class still gives
    ''' that call its own input type.
    ''' </summary>
    <Serializable>
    Public Class xwsInputSyncGetPublishProfiles
    End Class
    <Serializable>
    Public Class xwsOutputSyncGetPublishProfiles
        Public Property Profiles As IEnumerable(Of Syncronization_PublishProfile)
        ''' <summary>
        ''' Has no initializer, so it stays Nothing unless set, unlike the planning outputs below,
        ''' which start it as empty text.
        ''' </summary>
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class Syncronization_PublishProfile
        Public Property ID As Decimal
        Public Property Name As String
    End Class


    <Serializable>
    Public Class xwsInputSyncGetPublishes
    End Class
    <Serializable>
    Public Class xwsOutputSyncGetPublishes
        Public Property Publishes As IEnumerable(Of Synchronization_Publication)
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class xwsInputSyncCreatePublish
        Public Property PublicationDate As Date
        Public Property Description As String
        Public Property ProfileCode As Integer
        ''' <summary>
        ''' Flag sent with the creation request. What it changes is decided by the code that
        ''' receives the request.
        ''' </summary>
        Public Property UnmarkArticlesModifiedAfterPublishing As Boolean
    End Class
    <Serializable>
    Public Class xwsOutputSyncCreatePublish
        Public Property Created As Boolean
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class xwsInputSyncDeletePublish
        Public Property PublishCode As Integer
    End Class
    <Serializable>
    Public Class xwsOutputSyncDeletePublish
        Public Property Deleted As Boolean
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class xwsInputSyncIxverenteSends
    End Class
    <Serializable>
    Public Class xwsOutputSyncIxverenteSends
        Public Property Ixverented As Boolean
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class Synchronization_Publication

        Public Property Id As Integer
        Public Property GUID As String
        Public Property Mark As String
        Public Property App As String
        Public Property Enterprise As Integer

        Public Property PublicationType As String
        Public Property PublicationDate As Date
        Public Property DataVersion As Integer
        Public Property CentralUser_ID As String
        Public Property LocalDataDirectory As String

        Public Property Description As String
        Public Property IsFuture As Boolean
    End Class


    <Serializable>
    Public Class xwsInputSyncGetIxverentions
    End Class
    <Serializable>
    Public Class xwsOutputSyncGetIxverentions
        Public Property Ixverentions As IEnumerable(Of Synchronization_Ixverention)
        Public Property ErrorMessage As String
    End Class
    ''' <summary>
    ''' Has the same identity fields as Synchronization_Publication (Id, GUID, Mark, App,
    ''' Enterprise). It replaces the publication date with SendDate and the central user with a
    ''' client user, and adds a terminal number.
    ''' </summary>
    <Serializable>
    Public Class Synchronization_Ixverention

        Public Property Id As Integer
        Public Property GUID As String
        Public Property Mark As String
        Public Property App As String
        Public Property Enterprise As Integer

        Public Property SendDate As Date
        Public Property DataVersion As Integer
        Public Property ClientUser_ID As String
        Public Property LocalDataDirectory As String
        Public Property Terminal As Integer
    End Class

    <Serializable>
    Public Class wsInputGetPlanningPeluqueriasList
    End Class
    <Serializable>
    Public Class wsOutputGetPlanningPeluqueriasList
        Public Property PlanningsList As List(Of BasePlanningInformation_Weblink)
        Public Property ErrorMessage As String = String.Empty
    End Class

    <Serializable>
    Public Class wsInputGetPlanningPeluquerias
        Public Property PlanningCode As Long
        ''' <summary>
        ''' Nullable, so Nothing tells the receiver that no query date was given, which a plain Date
        ''' could not express.
        ''' </summary>
        Public Property QueryDate As Date?
    End Class
    <Serializable>
    Public Class wsOutputGetPlanningPeluquerias
        Public Property PlanningInfo As PlanningInformation_Weblink
        Public Property ErrorMessage As String = ""
    End Class
    <Serializable>
    Public Class wsInputAddPlanningElement
        Public Property PlanningCode As Long
        ''' <summary>
        ''' Nullable like QueryDate, so a request can leave the modification date unset.
        ''' </summary>
        Public Property ModificationDate As Date?
        Public Property PlanningElement As AddPlanningElement_Weblink
    End Class
    <Serializable>
    Public Class wsOutputAddPlanningElement
        Public Property Added As Boolean
        Public Property ErrorMessage As String = ""
    End Class
    <Serializable>
    Public Class wsInputModifyPlanningElement
        Public Property PlanningCode As Long
        Public Property ModificationDate As Date?
        Public Property PlanningElement As ModifyPlanningElement_Weblink
    End Class
    <Serializable>
    Public Class wsOutputModifyPlanningElement
        Public Property Saved As Boolean
        Public Property ErrorMessage As String = ""
    End Class

End Namespace
