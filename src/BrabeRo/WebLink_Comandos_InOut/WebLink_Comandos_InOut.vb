Imports Newtonsoft.Json

Namespace WebLink_Comandos_InOut
    <Serializable> Public Class wsOutputExportArticles
        Public Property ErrorMessage As String
        ''' <summary>
        ''' Starts as an empty list, so a response with no articles serializes as an empty array
        ''' unless the list is replaced with Nothing.
        ''' </summary>
        Public Property Articles As New List(Of InfoArticle)
    End Class
    ''' <summary>
    ''' A lookup names an item by Article together with Altern, not by Article alone.
    ''' </summary>
    <Serializable> Public Class ArticleListItem
        Public Property Article As Int64
        Public Property Altern As Integer
    End Class
    <Serializable> Public Class wsInputGetListStock
        Public Property Store As Integer
        Public Property Articles As New List(Of ArticleListItem)
    End Class
    ''' <summary>
    ''' Each row has its own ErrorMessage, separate from the one on wsOutputGetListStock, so an
    ''' error can be tied to a single Article and Altern pair.
    ''' </summary>
    <Serializable> Public Class ListStock
        Public Property Article As Int64
        Public Property Altern As Integer
        Public Property Units As Decimal
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsOutputGetListStock
        Public Property Stock As New List(Of ListStock)
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputUpdateStock
        Public Property Article As Int64
        Public Property Altern As Integer
        Public Property Units As Decimal
        Public Property CodReg As Int32
        Public Property Store As Int32
        ''' <summary>
        ''' DateReg is a value type, so when the sender leaves it out it stays at Date.MinValue
        ''' rather than Nothing.
        ''' </summary>
        Public Property DateReg As Date

    End Class
    <Serializable> Public Class wsOutputUpdateStock
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputExportCustomers
        Public Property Customer1 As Integer
        Public Property Customer2 As Integer
    End Class
    <Serializable> Public Class ListCustomers
        Public Property Customer As Integer
        Public Property FiscalName As String
        Public Property CommercialName As String
        Public Property Address As String
        Public Property PostCode As String
        Public Property Town As String
        Public Property Province As String
        Public Property FINType As Decimal
        Public Property FIN As String
        Public Property Landline As String
        Public Property MobilePhone As String
        Public Property EMail As String
        Public Property CustomerType As Integer
        Public Property PriceType As Integer
        Public Property TotalPoints As Decimal
        Public Property CountryCode As Integer
    End Class
    <Serializable> Public Class wsOutputExportCustomers
        Public Property Customers As New List(Of ListCustomers)
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputCreateFamily
        Public Property Code As Int64
        Public Property Description As String
        Public Property Overwrite As Boolean
    End Class
    <Serializable> Public Class wsOutputCreateFamily
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputCreateSubfamily
        Public Property Code As Int64
        Public Property Description As String
        Public Property Overwrite As Boolean
    End Class
    <Serializable> Public Class wsOutputCreateSubfamily
        Public Property ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputCreateDepartment
        Public Property Code As Int64
        Public Property [Description] As String
        Public Property ShortDescription As String
        Public Property GraphDescription1 As String
        Public Property GraphDescription2 As String
        Public Property GraphDescription3 As String
        Public Property Overwrite As Boolean
    End Class
    <Serializable> Public Class wsOutputCreateDepartment
        Public ErrorMessage As String
    End Class
    <Serializable> Public Class wsInputCreateCustomer
        Public Property Code As Int64
        Public Property FiscalName As String
        Public Property CommercialName As String
        Public Property Address As String
        Public Property PostCode As String
        Public Property Town As String
        Public Property Province As String
        Public Property LandLine As String
        Public Property MobilePhone As String
        Public Property FIN As String
        ''' <summary>
        ''' FINType is Integer here but Decimal in ListCustomers, so an exported value needs
        ''' converting before it can be sent back.
        ''' </summary>
        Public Property FINType As Integer
        Public Property Email As String
        Public Property PerDiscount As Decimal
        Public Property PaymentMode As Integer
        Public Property Representative As Integer
        Public Property AreaCode As Integer
        Public Property TAVCode As Integer
        Public Property RateCode As Integer
        ''' <summary>
        ''' Overwrite defaults to False when not sent, as it does on the family, subfamily and
        ''' department inputs.
        ''' </summary>
        Public Property Overwrite As Boolean
        Public Property CountryCode As Integer
    End Class
    <Serializable> Public Class wsOutputCreateCustomer
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' Unlike wsInputUpdateStock, an entry here has no Altern, so the bulk update names each
    ''' article by Article alone.
    ''' </summary>
    <Serializable> Public Class InfoStock
        ' Module     : InfoStock
        ' Description: Define estructura de datos para contener información sobre el stock de un artículo.

        Public Sub New()
            ' Inicializa una nueva instancia de la clase InfoStock.
        End Sub

        ' Article: Código del artículo al que se refiere este registro de stock. Puede ser un número de 64 bits.
        Public Property Article As Int64

        ' Units: Número de unidades disponibles en stock. Es un valor decimal para admitir cantidades fraccionarias.
        Public Property Units As Decimal
    End Class


    ''' <summary>
    ''' Errors are keyed by Article only, so two entries for the same Article in ArticlesList cannot
    ''' be told apart in ErrorList.
    ''' </summary>
    <Serializable> Public Class ArticleError
        ' Module     : ArticleError
        ' Description: Contiene información sobre un error relacionado con un artículo específico.

        Public Sub New()
            ' Inicializa una nueva instancia de la clase ArticleError.
        End Sub

        ' Article: Representa el código identificativo del artículo que causó el error.
        Public Property Article As Int64

        ' ErrorMessage: Almacena la descripción detallada del error asociado con el artículo.
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' CodReg, Store and DateReg are given once and apply to every entry in ArticlesList; only
    ''' Article and Units vary per entry.
    ''' </summary>
    <Serializable> Public Class wsInputUpdateMassiveStock
        ' Module     : wsInputUpdateMassiveStock
        ' Description: Estructura para actualizar el stock de varios artículos de forma masiva.

        Public Sub New()
            ' Inicializa una nueva instancia de la clase wsInputUpdateMassiveStock.
        End Sub

        ' CodReg: Código de registro del sistema que realiza la solicitud.
        Public Property CodReg As Int32

        ' Store: Identificador de la tienda o almacén donde se actualiza el stock.
        Public Property Store As Int32

        ' DateReg: Fecha del registro de la operación de actualización de stock.
        Public Property DateReg As Date

        ' ArticlesList: Lista de artículos y sus respectivas cantidades de stock que se van a actualizar.
        Public Property ArticlesList As New List(Of InfoStock)

    End Class

    ''' <summary>
    ''' ErrorMessage covers the whole request, while ErrorList holds entries per article and starts
    ''' empty, so a caller has to read both to see every failure.
    ''' </summary>
    <Serializable> Public Class wsOutputUpdateMassiveStock
        ' Module     : wsOutputUpdateMassiveStock
        ' Description: Contiene la información de salida que describe el resultado de la actualización masiva del stock.

        Public Sub New()

        End Sub

        ' ErrorMessage: Mensaje general de error si ocurre un problema durante el proceso.
        Public Property ErrorMessage As String

        ' ErrorList: Lista de errores específicos por cada artículo.
        Public Property ErrorList As New List(Of ArticleError)

    End Class

End Namespace
