Namespace WebLink_Comandos_InOut

    ''' <summary>
    ''' Clase para el mètodo UpdateMassiveInventory
    ''' </summary>
    <Serializable()>
    Public Class wsInputUpdateMassiveInventory
        ''' <summary>
        ''' The public parameterless constructor must stay: serializers create the object first and
        ''' then fill its properties. Adding any other constructor would remove an implicit one, so
        ''' this one is written out. ArticlesList starts as an empty list, so callers can Add items
        ''' without creating it first.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Código de regularización
        ''' </summary>
        Public Property CodReg As Integer
        ''' <summary>
        ''' Tienda
        ''' </summary>
        Public Property Store As Integer
        ''' <summary>
        ''' Fecha de regularización
        ''' </summary>
        Public Property DateReg As DateTime
        ''' <summary>
        ''' Lista de artículos a realizar el ajuste
        ''' </summary>
        Public Property ArticlesList As New List(Of InfoStock)
    End Class

    ''' <summary>
    ''' Clase para el mètodo UpdateMassiveInventory
    ''' </summary>
    <Serializable()>
    Public Class wsOutputUpdateMassiveInventory
        ''' <summary>
        ''' ErrorList starts empty and is never Nothing on a new instance, so its Count can be read
        ''' before any error is added. ErrorMessage stays Nothing until set.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String
        ''' <summary>
        ''' Lista de errores por artículo
        ''' </summary>
        Public Property ErrorList As New List(Of ArticleError)
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetPOSList
    ''' </summary>
    <System.Serializable()>
    Public Class wsInputGetPOSList
        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetPOSList
    ''' </summary>
    <System.Serializable()>
    Public Class wsOutputGetPOSList
        ''' <summary>
        ''' POSList starts empty and is never Nothing on a new instance.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Lista de los POS
        ''' </summary>
        Public Property POSList As New List(Of POSListInfo)
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetProfilesListCreateDepartment
    ''' </summary>
    <System.Serializable()>
    Public Class wsInputGetProfilesList
        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetProfilesListCreateDepartment
    ''' </summary>
    <System.Serializable()>
    Public Class wsOutputGetProfilesList
        ''' <summary>
        ''' ProfilesList starts empty and is never Nothing on a new instance.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Lista de los perfiles
        ''' </summary>
        Public Property ProfilesList As New List(Of ProfilesListInfo)
    End Class

    ''' <summary>
    ''' Clase para el mètodo CreateDepartInProfile
    ''' </summary>
    <Serializable()>
    Public Class wsInputCreateDepartInProfile
        ''' <summary>
        ''' Dept and Profile arrive as 0 when not sent.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Codigo del departamento
        ''' </summary>
        Public Property Dept As Integer
        ''' <summary>
        ''' Codigo del perfil
        ''' </summary>
        Public Property Profile As Integer
    End Class

    ''' <summary>
    ''' Clase para el mètodo CreateDepartInProfile
    ''' </summary>
    <Serializable()>
    Public Class wsOutputCreateDepartInProfile
        ''' <summary>
        ''' Only ErrorMessage is carried; it stays Nothing until set.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' Clase para el mètodo UpdateRegularization
    ''' </summary>
    <Serializable()>
    Public Class wsInputRegularizations

        ''' <summary>
        ''' Store is an Integer, so leaving it out sends 0 rather than an empty value, and an
        ''' omitted store looks the same as store 0. Units carries the direction of the movement in
        ''' its sign, and DateReg holds DateTime.MinValue when not set.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo del articulo en BDP
        ''' </summary>
        Public Property Article As Long
        ''' <summary>
        ''' Seccion del art¡culo
        ''' </summary>
        Public Property sD1 As String
        ''' <summary>
        ''' Familia del artículo
        ''' </summary>
        Public Property sD2 As String
        ''' <summary>
        ''' Subfamilia del artículo
        ''' </summary>
        Public Property sD3 As String
        ''' <summary>
        ''' Movimiento de unidades (Positivo o negativo)
        ''' </summary>
        Public Property Units As Decimal
        ''' <summary>
        ''' Codigo de Regularización
        ''' </summary>
        Public Property CodReg As Integer
        ''' <summary>
        ''' Tienda (OPCIONAL)
        ''' </summary>
        Public Property Store As Integer
        ''' <summary>
        ''' Fecha de Regularización
        ''' </summary>
        Public Property DateReg As DateTime
        ''' <summary>
        ''' Tecnico y terminal que envian el movimiento (se anotan en el registro)
        ''' </summary>
        Public Property TechnicianNumber As Decimal
        Public Property Terminal As Decimal


    End Class

    ''' <summary>
    ''' Clase para el mètodo UpdateRegularization
    ''' </summary>
    <Serializable()>
    Public Class wsOutputRegularizations

        ''' <summary>
        ''' Only ErrorMessage is carried; it stays Nothing until set.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

    End Class

    ''' <summary>
    ''' Clase para el mètodo UpdateTransfer
    ''' </summary>
    <Serializable()>
    Public Class wsInputTransfers

        ''' <summary>
        ''' DateTransfer is declared As Date, which in Visual Basic is the same type as the DateTime
        ''' used in the other classes. Units is signed here too, and both stores arrive as 0 when
        ''' not sent.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo del articulo en BDP
        ''' </summary>
        Public Property Article As Long
        ''' <summary>
        ''' Seccion del art¡culo
        ''' </summary>
        Public Property sD1 As String
        ''' <summary>
        ''' Familia del artículo
        ''' </summary>
        Public Property sD2 As String
        ''' <summary>
        ''' Subfamilia del artículo
        ''' </summary>
        Public Property sD3 As String
        ''' <summary>
        ''' Movimiento de unidades (Positivo o negativo)
        ''' </summary>
        Public Property Units As Decimal
        ''' <summary>
        ''' Codigo del Movimiento de transferencia
        ''' </summary>
        Public Property CodTransfer As Integer
        ''' <summary>
        ''' Tienda desde la que se envia la transferencia
        ''' </summary>
        Public Property StoreFrom As Integer
        ''' <summary>
        ''' Tienda a la que se envia la transferencia
        ''' </summary>
        Public Property StoreTo As Integer
        ''' <summary>
        ''' Fecha de Movimiento de Transferencia
        ''' </summary>
        Public Property DateTransfer As Date
        ''' <summary>
        ''' Tecnico y terminal que envian el movimiento (se anotan en el registro)
        ''' </summary>
        Public Property TechnicianNumber As Decimal
        Public Property Terminal As Decimal


    End Class

    ''' <summary>
    ''' Clase para el mètodo UpdateTransfer
    ''' </summary>
    <Serializable()>
    Public Class wsOutputTransfers

        ''' <summary>
        ''' Only ErrorMessage is carried; it stays Nothing until set.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetInfoVAT
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetInfoVAT

        ''' <summary>
        ''' TypeInfo is a plain Integer, not an enum, so this type does not limit its values. VATCod
        ''' and VATPer arrive as 0 when not sent.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Tipo de información buscada
        ''' </summary>
        Public Property TypeInfo As Integer
        ''' <summary>
        ''' Codigo del IVA
        ''' </summary>
        Public Property VATCod As Integer
        ''' <summary>
        ''' Porcentaje de VAT sin arrastre
        ''' </summary>
        Public Property VATPer As Decimal

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetInfoVAT
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetInfoVAT

        ''' <summary>
        ''' The percentages are Decimal, so a rate such as 10.5 is kept exactly, with no binary
        ''' rounding.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo del IVA
        ''' </summary>
        Public Property VATCod As Integer
        ''' <summary>
        ''' Porcentaje de VAT sin arrastre
        ''' </summary>
        Public Property VATPer As Decimal
        ''' <summary>
        ''' Porcentaje de VAT con arrastre
        ''' </summary>
        Public Property VATRec As Decimal

        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetIsItemWeb
    ''' </summary>
    <Serializable()>
    Public Class wsInputIsItemWeb

        ''' <summary>
        ''' Article is a Long, the same type as in the regularization and transfer inputs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo del articulo en BDP
        ''' </summary>
        Public Property Article As Long

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetIsItemWeb
    ''' </summary>
    <Serializable()>
    Public Class wsOutputIsItemWeb

        ''' <summary>
        ''' Web defaults to False, so a reply that only carries ErrorMessage reads as not visible on
        ''' the web.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Indica si el articulo es visible en la web
        ''' </summary>
        Public Property Web As Boolean

        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String
    End Class


    ''' <summary>
    ''' Clase para el mètodo GetCountArticles
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetCountArticles

        ''' <summary>
        ''' All four filters are value types, so unset ones arrive as 0, not as missing.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Departamento1
        ''' </summary>
        Public Property Dept1 As Integer

        ''' <summary>
        ''' Departamento2
        ''' </summary>
        Public Property Dept2 As Integer

        ''' <summary>
        ''' Articulo 1
        ''' </summary>
        Public Property Art1 As Long

        ''' <summary>
        ''' Articulo 2
        ''' </summary>
        Public Property Art2 As Long
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetCountArticles
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetCountArticles

        ''' <summary>
        ''' NumberItems defaults to 0, so an error reply also reports zero articles; check
        ''' ErrorMessage first.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Numero de Articulos
        ''' </summary>
        Public Property NumberItems As Integer

        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' Clase para el mètodo AddArticle
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetNextArticleCode

        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

    ''' <summary>
    ''' Clase para el mètodo AddArticle
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetNextArticleCode

        ''' <summary>
        ''' ArtCode is a Long, the same type as Article in the regularization and transfer inputs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo de Articulo
        ''' </summary>
        Public Property ArtCode As Long
        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetArticle
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetArticle
        ''' <summary>
        ''' ArtCode is a Long, the same type as ArtCode in wsOutputGetNextArticleCode.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Codigo de articulo
        ''' </summary>
        Public Property ArtCode As Long

    End Class

    ''' <summary>
    ''' Clase para el mètodo GetArticle
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetArticle
        ''' <summary>
        ''' ArticleData is created with the object, so a reply built without filling it still
        ''' carries an article with default values; check ErrorMessage before reading it.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Informacion del artículo
        ''' </summary>
        Public Property ArticleData As New ExportArticleListDataType
    End Class

    ''' <summary>
    ''' Clase para el mètodo GetDepartmentList
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetDepartmentList

        ''' <summary>
        ''' ItemsPerPage and ActualPage are plain Integers with no range check here and arrive as 0
        ''' when not sent. The three enum fields default to the numeric value 0.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Departamento 1 en el filtro de búsqueda
        ''' </summary>
        Public Property Dept1 As Integer

        ''' <summary>
        ''' Departamento 2 en el filtro de búsqueda
        ''' </summary>
        Public Property Dept2 As Integer

        ''' <summary>
        ''' Cadena de texto a buscar en la descripción
        ''' </summary>
        Public Property Description As String

        ''' <summary>
        ''' Tipo de busqueda en la descripcion (0:TextoIncluido, 1:TextoExacto)
        ''' </summary>
        Public Property DescriptionQueryType As BrabeRo.WebLink_Enums.StringSearchType

        ''' <summary>
        ''' Numero de items por página
        ''' </summary>
        Public Property ItemsPerPage As Integer

        ''' <summary>
        ''' Pagina a devolver
        ''' </summary>
        Public Property ActualPage As Integer

        ''' <summary>
        ''' Campo por el que se desea ordenar la respuesta
        ''' </summary>
        Public Property nField As BrabeRo.WebLink_Enums.GetDepartmentField

        ''' <summary>
        ''' Tipo de orden por el que se desea ordenar la respuesta
        ''' </summary>
        Public Property nOrder As BrabeRo.WebLink_Enums.OrderType

    End Class

    ''' <summary>
    ''' Serializable only succeeds for binary serialization if DepartmentListDataType, held in the
    ''' list, is serializable as well.
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetDepartmentList

        ''' <summary>
        ''' NumberItems is set separately from DepartmentListData; nothing in this class keeps it
        ''' equal to the list's Count.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Numero de Articulos
        ''' </summary>
        Public Property NumberItems As Integer


        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Listado de departamentos
        ''' </summary>
        Public Property DepartmentListData As New List(Of DepartmentListDataType)

    End Class

    ''' <summary>
    ''' Clase para el mètodo wsGetTAVList
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetTAVList

        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

    ''' <summary>
    ''' Serializable only succeeds for binary serialization if TAVListDataType, held in the list, is
    ''' serializable as well.
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetTAVList

        ''' <summary>
        ''' NumberItems is set separately from TAVListData; nothing in this class keeps it equal to
        ''' the list's Count.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Numero de factores TAV
        ''' </summary>
        Public Property NumberItems As Integer


        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Listado de tipos de TAV
        ''' </summary>
        Public Property TAVListData As New List(Of TAVListDataType)

    End Class

    ''' <summary>
    ''' Clase para el mètodo wsGetTenderList
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetTenderList

        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

    ''' <summary>
    ''' Clase para el mètodo wsGetPOSTenderList
    ''' </summary>
    <Serializable()>
    Public Class wsInputGetPOSTenderList

        ''' <summary>
        ''' POSId is an Integer, so an omitted id arrives as 0.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Identificador en BDP del POS el cual quiere obtener los formas de pago vinculados
        ''' </summary>
        Public Property POSId As Integer

    End Class


    ''' <summary>
    ''' Serializable only succeeds for binary serialization if Tender, held in the list, is
    ''' serializable as well.
    ''' </summary>
    <Serializable()>
    Public Class wsOutputGetTenderList

        ''' <summary>
        ''' TenderList starts empty and is never Nothing on a new instance.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Mensaje de error
        ''' </summary>
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Listado de formas de pago
        ''' </summary>
        Public Property TenderList As New List(Of Tender)


    End Class

    ''' <summary>
    ''' Clase para el mètodo WSGetProfilesListCreateDepartment
    ''' </summary>
    <System.Serializable()>
    Public Class wsInputGetProfilesListCreateDepartment
        ''' <summary>
        ''' Has no properties, so every request serializes with no members.
        ''' </summary>
        Public Sub New()
        End Sub

    End Class

    ''' <summary>
    ''' Clase para el mètodo CreateDepartmentAndUpdateProfiles
    ''' </summary>
    <Serializable()>
    Public Class wsInputCreateDepartmentAndUpdateProfiles

        ''' <summary>
        ''' Booleans default to False, so a new instance takes the department code from Code, which
        ''' is 0 until set; AutomaticCode has to be set to True to get an automatic code.
        ''' PrinterLevel is a plain Integer with no check here, so values other than 0 and 1 pass
        ''' through this class.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Lista de los perfiles
        ''' </summary>
        Public Property ProfileList As New List(Of ProfilesListInfo)
        ''' <summary>
        ''' Si True, selecciona todos los departamentos a los que no ha tiene acceso
        ''' y desasigna a los que ya tiene aceso.
        ''' </summary>
        Public Property AllProfiles As Boolean
        ''' <summary>
        ''' Si True, el codigo del departamento lo crea automaticamente
        ''' Si el valor es False, se coge lo que hay informado en la propiedad Code
        ''' </summary>
        Public Property AutomaticCode As Boolean
        ''' <summary>
        ''' Se informa solo si AutomaticCode es False
        ''' </summary>
        Public Property Code As Integer
        ''' <summary>
        ''' Descripción del departamento
        ''' </summary>
        Public Property Description As String
        ''' <summary>
        ''' Descripción corta del departamento
        ''' </summary>
        Public Property ShortDescription As String
        ''' <summary>
        ''' Descripción 2 para las gráficas
        ''' </summary>
        Public Property GraphDescription1 As String
        ''' <summary>
        ''' Descripción 3 para las gráficas
        ''' </summary>
        Public Property GraphDescription2 As String
        ''' <summary>
        ''' Descripción 4 para las gráficas
        ''' </summary>
        Public Property GraphDescription3 As String
        ''' <summary>
        ''' 0-Primer Nivel
        ''' 1-Segundo Nivel
        ''' </summary>
        Public Property PrinterLevel As Integer

    End Class

End Namespace
