' Serializable request and response shapes and the definition records they carry: article price
' rows, e-commerce supplement profiles, menus, fast-food combos, packs, department trees, screens
' and a health check. Most requests are small input classes holding one identifier, and each
' matching output pairs the requested data with an ErrorMessage string. Definitions nest as trees:
' menu to groups to items, fast-food to items, pack to groups to items, and departments to
' sub-departments. Apart from the constructors, the classes hold no logic, so every rule about the
' data lives in the code that fills or reads them.
Imports Newtonsoft.Json

Namespace WebLink_Comandos_InOut

    ''' <summary>
    ''' Identifies one price row by an article plus three line ids. SaleInfo has no initializer, so
    ''' it stays Nothing until a caller assigns it.
    ''' </summary>
    <Serializable>
    Public Class SAC_DimensionInfo_PriceRow
        Public Property ArticleId As Long
        Public Property D1LineId As Integer
        Public Property D2LineId As Integer
        Public Property D3LineId As Integer

        'Información de precios
        Public Property SaleInfo As Article_SaleInfo
    End Class

    <Serializable>
    Public Class Article_SaleInfo
        Public Property Price As Decimal
        Public Property Discount As Decimal
        Public Property PriceWithDiscount As Decimal
        Public Property SalePrice As Decimal
        Public Property SaleDiscount As Decimal
        Public Property SalePriceWithDiscount As Decimal
        Public Property CurrentStock As Decimal
        Public Property OnSale As Boolean

        Public Property PriceToApply As Decimal
        Public Property SalePriceToApply As Decimal

        ''' <summary>
        ''' Decimal and Boolean properties already default to zero and False, so these assignments
        ''' spell out the starting state without changing it. A new instance reports zero prices,
        ''' zero stock and not on sale.
        ''' </summary>
        Public Sub New()
            Price = Decimal.Zero
            Discount = Decimal.Zero
            PriceWithDiscount = Decimal.Zero
            SalePrice = Decimal.Zero
            SaleDiscount = Decimal.Zero
            SalePriceWithDiscount = Decimal.Zero
            CurrentStock = Decimal.Zero
            OnSale = False

            PriceToApply = Decimal.Zero
            SalePriceToApply = Decimal.Zero
        End Sub
    End Class


    <Serializable>
    Public Class xwsInputGetEcommerceSupplementsProfile
        Public Property SupplementsProfileID As Integer
        Public Property ArticlesProfileID As Integer
    End Class

    <Serializable>
    Public Class xwsOutputGetEcommerceSupplementsProfile
        Public Property ErrorMessage As String
        Public Property SupplementsProfile As ECommerceSupplementsProfile
    End Class

    <Serializable>
    Public Class ECommerceSupplementsProfile
        Implements ISupplementsProfile

        ''' <summary>
        ''' A List(Of BDP_ECommerceSupplementDataType) can be stored in an IEnumerable(Of
        ''' IExportSupplementDataType) because IEnumerable is covariant and the element type
        ''' implements the interface. A new profile therefore starts with an empty sequence, not
        ''' Nothing. Code that only sees the property cannot Add to it without casting back to the
        ''' list.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.Supplements = New List(Of BDP_ECommerceSupplementDataType)
        End Sub

        ''' <summary>
        ''' The Decimal type here is fixed by ISupplementsProfile.Id.
        ''' </summary>
        Public Property Id As Decimal Implements ISupplementsProfile.Id
        Public Property Name As String Implements ISupplementsProfile.Name
        Public Property Supplements As IEnumerable(Of IExportSupplementDataType) Implements ISupplementsProfile.Supplements
    End Class

    <Serializable>
    Public Class BDP_ECommerceSupplementDataType
        Implements IExportSupplementDataType
        ''' <summary>
        ''' Alergenos is not part of IExportSupplementDataType, so it can only be reached through
        ''' this concrete type.
        ''' </summary>
        Public Property Alergenos() As IEnumerable(Of AlergenoDataType)
        Public Property ArtDescription() As String Implements IExportSupplementDataType.ArtDescription
        ''' <summary>
        ''' Discounts and prices come in five parallel numbered slots, Dct1 to Dct5 and Price1 to
        ''' Price5. The same five-way pattern appears in menu supplements and fast-food base prices.
        ''' </summary>
        Public Property Dct1() As Decimal Implements IExportSupplementDataType.Dct1
        Public Property Dct2() As Decimal Implements IExportSupplementDataType.Dct2
        Public Property Dct3() As Decimal Implements IExportSupplementDataType.Dct3
        Public Property Dct4() As Decimal Implements IExportSupplementDataType.Dct4
        Public Property Dct5() As Decimal Implements IExportSupplementDataType.Dct5
        Public Property ExtendedArtDescription() As String Implements IExportSupplementDataType.ExtendedArtDescription
        Public Property GraphDescrip1() As String Implements IExportSupplementDataType.GraphDescrip1
        Public Property GraphDescrip2() As String Implements IExportSupplementDataType.GraphDescrip2
        Public Property GraphDescrip3() As String Implements IExportSupplementDataType.GraphDescrip3
        Public Property Price1() As Decimal Implements IExportSupplementDataType.Price1
        Public Property Price2() As Decimal Implements IExportSupplementDataType.Price2
        Public Property Price3() As Decimal Implements IExportSupplementDataType.Price3
        Public Property Price4() As Decimal Implements IExportSupplementDataType.Price4
        Public Property Price5() As Decimal Implements IExportSupplementDataType.Price5

        ''' <summary>
        ''' The class declares only IExportSupplementDataType, yet it can implement
        ''' IArticleCodeBase.ArtCode. That means IExportSupplementDataType must itself inherit
        ''' IArticleCodeBase.
        ''' </summary>
        Public Property ArtCode() As Long Implements IArticleCodeBase.ArtCode
    End Class

    Public Class MenuDataType
        Public Property Id As Integer
        Public Property Description As String
        Public Property TastingMenu As Boolean
        Public Property MaxItemsPerDiner As Integer
        Public Property KitchenSendingMode As Integer
        Public Property AllItemsPerDinerMandatory As Boolean
        ''' <summary>
        ''' Groups has no initializer and stays Nothing unless the producer sets it. Readers walking
        ''' menu, then groups, then items need to allow for that.
        ''' </summary>
        Public Property Groups As IList(Of MenuGroupDataType)
    End Class

    Public Class MenuGroupDataType
        Public Property Id As Integer
        Public Property Description As String
        Public Property KitchenPrintOrder As Integer
        Public Property Items As IList(Of MenuItemDataType)
    End Class

    Public Class MenuItemDataType
        Implements IArticleCodeBase
        ''' <summary>
        ''' Implementing IArticleCodeBase lets menu, pack and fast-food items be handled alike by
        ''' article code.
        ''' </summary>
        Public Property ArtCode As Long Implements IArticleCodeBase.ArtCode
        Public Property Line As Integer
        Public Property Description As String
        Public Property Supplement1 As Decimal
        Public Property Supplement2 As Decimal
        Public Property Supplement3 As Decimal
        Public Property Supplement4 As Decimal
        Public Property Supplement5 As Decimal
    End Class

    Public Class xwsInputGetMenuDefinition
        Public Property MenuId As Integer
    End Class

    Public Class xwsOutputGetMenuDefinition
        Public Property MenuData As MenuDataType
        Public Property ErrorMessage As String
    End Class

    ''' <summary>
    ''' Unlike the menu classes, these members are public fields, not properties, so code that
    ''' reflects only over properties will not see them.
    ''' </summary>
    Public Class FastfoodDataType
        Public Id As Integer
        Public Description As String
        Public UnitsLimit As Integer
        Public UnitsLimited As Boolean
        ''' <summary>
        ''' A single statement declares five Decimal fields, and all of them start at zero.
        ''' </summary>
        Public BasePrice1, BasePrice2, BasePrice3, BasePrice4, BasePrice5 As Decimal
        Public PriceRounding As Decimal
        Public ApplyArticleDiscount As Boolean

        Public Items As IList(Of FastfoodItemDataType)
    End Class

    Public Class FastfoodItemDataType
        Implements IArticleCodeBase
        ''' <summary>
        ''' ArtCode has to be a property because an Implements clause can only be attached to a
        ''' property. The rest of the class stays as fields.
        ''' </summary>
        Public Property ArtCode As Long Implements IArticleCodeBase.ArtCode
        Public Line As Integer
        Public Description As String
        Public FixedItem As Boolean
        Public UnitValue As Integer
        Public BasePrice As Decimal
        Public ExtraPrice As Decimal
    End Class

    Public Class xwsInputGetFastfoodDefinition
        Public FastfoodId As Integer
    End Class

    Public Class xwsOutputGetFastfoodDefinition
        Public FastfoodData As FastfoodDataType
        Public ErrorMessage As String
    End Class

    Public Class PackDataType
        Public Id As Integer
        Public Description As String
        Public AddItemsPrice As Boolean
        Public PriceType As Integer

        Public Groups As IList(Of PackGroupDataType)
    End Class

    Public Class PackGroupDataType
        ''' <summary>
        ''' Group Id is Decimal, while PackDataType.Id is Integer, so values cannot be compared
        ''' without a conversion.
        ''' </summary>
        Public Id As Decimal
        Public Description As String
        Public MinItems As Integer
        Public MaxItems As Integer

        Public Items As IList(Of PackItemDataType)
    End Class

    Public Class PackItemDataType
        Implements IArticleCodeBase
        Public Property ArtCode As Long Implements IArticleCodeBase.ArtCode
        Public Line As Integer
        Public DepartmentCode As Integer
        Public Description As String
        ''' <summary>
        ''' Minimum and maximum counts appear on both groups and items. Nothing here keeps MinItems
        ''' at or below MaxItems.
        ''' </summary>
        Public MinItems As Integer
        Public MaxItems As Integer
        Public AddPrice As Boolean
    End Class

    Public Class xwsInputGetPackDefinition
        Public PackId As Integer
    End Class

    Public Class xwsOutputGetPackDefinition
        Public PackData As PackDataType
        Public ErrorMessage As String
    End Class


    ''' <summary>
    ''' Carries no data. The health request exists only as a typed input.
    ''' </summary>
    Public Class wsInputServiceHealth

    End Class


    Public Class wsOutputServiceHealth

        ''' <summary>
        ''' It is False on a new instance, so only a responder that sets it reports the service as
        ''' alive.
        ''' </summary>
        Public Property IsAlive As Boolean

    End Class

    ''' <summary>
    ''' A recursive tree in which each department holds its sub-departments as instances of the same
    ''' class.
    ''' </summary>
    <Serializable>
    Public Class DepartamentoPerfil
        Public Property Codigo As Decimal
        Public Property Descripcion As String
        Public Property SubDepartamentos As List(Of DepartamentoPerfil)

        ''' <summary>
        ''' Leaves SubDepartamentos as Nothing, unlike the two-argument constructor.
        ''' </summary>
        Public Sub New()

        End Sub
        Public Sub New(ByVal Cod As Decimal, ByVal Desc As String)
            Me.Codigo = Cod
            Me.Descripcion = Desc
            ' Starting with an empty list lets leaf departments be iterated without a null check.
            Me.SubDepartamentos = New List(Of DepartamentoPerfil)
        End Sub
        Public Sub New(ByVal Cod As Decimal, ByVal Desc As String, ByVal SubDept As List(Of DepartamentoPerfil))
            Me.Codigo = Cod
            Me.Descripcion = Desc
            ' Stores the caller's list reference itself, not a copy. Later changes to that list
            ' show up here, and passing Nothing leaves SubDepartamentos as Nothing.
            Me.SubDepartamentos = SubDept
        End Sub


    End Class


    <Serializable>
    Public Class wsInputGetDepartmentListOfProfile
        Public Property ProfileId As Integer
    End Class


    <Serializable>
    Public Class wsOutputGetDepartmentListOfProfile
        ''' <summary>
        ''' Holds the top-level departments of the profile, and each of them may carry its own
        ''' subtree.
        ''' </summary>
        Public Property Departamentos() As List(Of BrabeRo.WebLink_Comandos_InOut.DepartamentoPerfil)
        Public Property ErrorMessage As String
    End Class


    <Serializable> _
    Public Class Maxipantalla
        Public Property Codigo As Decimal
        Public Property Descripcion As String
        Public Property Ancho As Decimal
        Public Property TipoVisualizacion As Integer

        ''' <summary>
        ''' Leaves Codigo and Ancho at zero, Descripcion as Nothing and TipoVisualizacion at zero.
        ''' </summary>
        Public Sub New()

        End Sub
        Public Sub New(ByVal Cod As Decimal, ByVal Desc As String, ByVal Ample As Decimal, ByVal TipoVis As Integer)
            Me.Codigo = Cod
            Me.Descripcion = Desc
            ' The Ample argument is stored in Ancho.
            Me.Ancho = Ample
            Me.TipoVisualizacion = TipoVis
        End Sub

    End Class


    ''' <summary>
    ''' Carries no parameters, so every request for the screen list is identical.
    ''' </summary>
    <Serializable>
    Public Class wsInputGetMaxiscreensList
    End Class

End Namespace
