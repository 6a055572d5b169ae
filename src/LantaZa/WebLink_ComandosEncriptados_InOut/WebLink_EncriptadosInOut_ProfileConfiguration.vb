' Defines the request and response objects for the encrypted WebLink commands that fetch the
' initial configuration and identify an employee. It also defines the internal article price type
' for export profiles. Each response carries an ErrorMessage beside its payload, while the
' requests are plain property bags.
Imports BrabeRo.WebLink_Comandos_InOut

Namespace WebLink_ComandosEncriptados_InOut

    ''' <summary>
    ''' Adds the internal price fields on top of the inherited export profile article data; both
    ''' flags start False.
    ''' </summary>
    <Serializable>
    Public Class InternalProfileArticlesDataType
        Inherits ExportProfileArticlesDataType
        Implements IInternalExportProfileArticlesDataType

        Public Property SalePrice1 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice1
        Public Property SalePrice2 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice2
        Public Property SalePrice3 As Decimal Implements IInternalExportProfileArticlesDataType.SalePrice3
        Public Property DctSalePrice1 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice1
        Public Property DctSalePrice2 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice2
        Public Property DctSalePrice3 As Decimal Implements IInternalExportProfileArticlesDataType.DctSalePrice3
        Public Property Apply_SAC_Prices As Boolean = False Implements IInternalExportProfileArticlesDataType.Apply_SAC_Prices
        Public Property OnSale As Boolean = False Implements IInternalExportProfileArticlesDataType.OnSale
    End Class

    <Serializable>
    Public Class xwsOutputStandard
        ''' <summary>
        ''' Starts as an empty string, so a fresh response reads as carrying no error rather than
        ''' Nothing.
        ''' </summary>
        Dim _ErrorMessage As String = ""

        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(value As String)
                _ErrorMessage = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has no members, because the initial configuration request takes no parameters.
    ''' </summary>
    Public Class wsInputGetInitialConfiguration

    End Class

    Public Class wsOutputGetInitialConfiguration


        Dim _ErrorMessage As String = ""

        ''' <summary>
        ''' Both features read as off unless they are set.
        ''' </summary>
        Public Property EmployeeControlActivated As Boolean = False
        Public Property SpecialReportsActivated As Boolean = False

        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(value As String)
                _ErrorMessage = value
            End Set
        End Property

    End Class

    Public Class wsInputIdentifyEmployee
        Public Property Code As Integer

        Public Property Password As String
    End Class
    Public Class wsOutputIdentifyEmployee
        ''' <summary>
        ''' Nothing until an employee is assigned to it.
        ''' </summary>
        Public EmployeeIdentified As Employee
        Dim _ErrorMessage As String = ""

        Public Property ErrorMessage As String
            Get
                Return _ErrorMessage
            End Get
            Set(value As String)
                _ErrorMessage = value
            End Set
        End Property
    End Class


End Namespace
