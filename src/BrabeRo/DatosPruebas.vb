Imports BrabeRo.WebLink_Comandos_InOut
Imports Newtonsoft.Json

''' <summary>
''' Holds shared factory methods, one per service call, each returning a newly built request object.
''' No state is kept between calls, so a caller can change a returned request without affecting
''' later ones. Values built from Date.Now or Date.Today depend on when the method runs.
''' </summary>
Public Class DatosPruebas

    ''' <summary>
    ''' The ArticleData built here is also the starting point of ModifyArticleAndUpdateProfiles, so
    ''' edits to it change both requests. Price1 to Price5 are all different (2 to 6), which keeps
    ''' the five price levels apart when reading the result. Sales and purchase tax both use code 1
    ''' at 10 percent. AllProfiles is False and ProfilesList carries one profile.
    ''' </summary>
    Public Shared Function CreateArticleAndUpdateProfiles() As wsInputCreateArticleAndUpdateProfiles
        Return New wsInputCreateArticleAndUpdateProfiles With {
            .AllProfiles = False,
            .AutomaticCode = True,
            .ProfilesList = New List(Of ProfilesListInfo) From
            {
                New ProfilesListInfo With {.Profile = 1, .ProfileName = "PERFIL 1"}
            },
            .ArticleData = New ExportArticleListDataType With {
                .ArtCode = 0,
                .ArtDescription = "Artículo nuevo Weblink RestAPI",
                .AuxPrinters = "",
                .Commissionable = False,
                .Price1 = 2,
                .Price2 = 3,
                .Price3 = 4,
                .Price4 = 5,
                .Price5 = 6,
                .PriceConfirmation = False,
                .Dct1 = 0,
                .Dct2 = 0,
                .Dct3 = 0,
                .Dct4 = 0,
                .Dct5 = 0,
                .DeptCode = 1,
                .DeptDescription = "REFRESCOS",
                .DontNotifyUnitsPrice0 = True,
                .DontPrintTicketValue0 = True,
                .NotifyModifyPriceUnits = False,
                .ExtendedArtDescription = "Esta descrípción se usa en modulos como por ejemplo Jalsavelnda o Worpress",
                .FreeDescription = False,
                .GraphDescrip1 = "PLU",
                .GraphDescrip2 = "WEBLINK",
                .GraphDescrip3 = "RESTAPI",
                .Is_Inventoriable = True,
                .MenuDish = False,
                .ModifiablePrice = True,
                .POS_CommentsProfileID = 0,
                .POS_SupplementsProfileID = 0,
                .POS_PackID = 0,
                .POS_MenuID = 0,
                .POS_FastfoodID = 0,
                .SelfOrdering_CommentsProfileID = 0,
                .SelfOrdering_SupplementsProfileID = 0,
                .TAVCode = 1,
                .TAVPer = 10,
                .TwoForOne = False,
                .WebArticle = True,
                .Weight = False,
                .BuyTAVCode = 1,
                .BuyTAVPer = 10,
                .IsCombinable = False,
                .CombinedDescription = "",
                .CombBasePrice1 = 0,
                .CombBasePrice2 = 0,
                .CombBasePrice3 = 0,
                .CombBasePrice4 = 0,
                .CombBasePrice5 = 0,
                .CombAuxPrice1 = 0,
                .CombAuxPrice2 = 0,
                .CombAuxPrice3 = 0,
                .CombAuxPrice4 = 0,
                .CombAuxPrice5 = 0,
                .ActivateAlwaysCombined = False,
                .MandatoryCombined = 3,
                .CombinedAssocType = 1,
                .CombinedDepartmentAssoc = 0,
                .CombinedDepartmentAssocDescription = "",
                .CombinedMaxiscreenAssoc = 0,
                .CombinedMaxiscreenAssocDescription = "",
                .ApplyDiscountsInComb = False,
                .Proportion1Description = "",
                .Proportion2Active = False,
                .Proportion3Active = False,
                .Proportion4Active = False,
                .Proportion5Active = False,
                .Proportion6Active = False,
                .Proportion7Active = False,
                .Proportion8Active = False,
                .Proportion9Active = False,
                .Proportion2Amount = 0,
                .Proportion3Amount = 0,
                .Proportion4Amount = 0,
                .Proportion5Amount = 0,
                .Proportion6Amount = 0,
                .Proportion7Amount = 0,
                .Proportion8Amount = 0,
                .Proportion9Amount = 0,
                .Proportion2Description = "",
                .Proportion3Description = "",
                .Proportion4Description = "",
                .Proportion5Description = "",
                .Proportion6Description = "",
                .Proportion7Description = "",
                .Proportion8Description = "",
                .Proportion9Description = "",
                .Proportion2Price1 = 0,
                .Proportion3Price1 = 0,
                .Proportion4Price1 = 0,
                .Proportion5Price1 = 0,
                .Proportion6Price1 = 0,
                .Proportion7Price1 = 0,
                .Proportion8Price1 = 0,
                .Proportion9Price1 = 0,
                .Proportion2Price2 = 0,
                .Proportion3Price2 = 0,
                .Proportion4Price2 = 0,
                .Proportion5Price2 = 0,
                .Proportion6Price2 = 0,
                .Proportion7Price2 = 0,
                .Proportion8Price2 = 0,
                .Proportion9Price2 = 0,
                .Proportion2Price3 = 0,
                .Proportion3Price3 = 0,
                .Proportion4Price3 = 0,
                .Proportion5Price3 = 0,
                .Proportion6Price3 = 0,
                .Proportion7Price3 = 0,
                .Proportion8Price3 = 0,
                .Proportion9Price3 = 0,
                .Proportion2Price4 = 0,
                .Proportion3Price4 = 0,
                .Proportion4Price4 = 0,
                .Proportion5Price4 = 0,
                .Proportion6Price4 = 0,
                .Proportion7Price4 = 0,
                .Proportion8Price4 = 0,
                .Proportion9Price4 = 0,
                .Proportion2Price5 = 0,
                .Proportion3Price5 = 0,
                .Proportion4Price5 = 0,
                .Proportion5Price5 = 0,
                .Proportion6Price5 = 0,
                .Proportion7Price5 = 0,
                .Proportion8Price5 = 0,
                .Proportion9Price5 = 0,
                .Proportion2PluDiscount = 0,
                .Proportion2PluDiscountDescription = "",
                .Proportion3PluDiscount = 0,
                .Proportion3PluDiscountDescription = "",
                .Proportion4PluDiscount = 0,
                .Proportion4PluDiscountDescription = "",
                .Proportion5PluDiscount = 0,
                .Proportion5PluDiscountDescription = "",
                .Proportion6PluDiscount = 0,
                .Proportion6PluDiscountDescription = "",
                .Proportion7PluDiscount = 0,
                .Proportion7PluDiscountDescription = "",
                .Proportion8PluDiscount = 0,
                .Proportion8PluDiscountDescription = "",
                .Proportion9PluDiscount = 0,
                .Proportion9PluDiscountDescription = "",
                .ApplyDiscountsInProp = False,
                .NotAllowedAsInvitation = False
            }
        }
    End Function

    Public Shared Function GetArticle() As wsInputGetArticle
        Return New wsInputGetArticle With {
                .ArtCode = 1001
            }
    End Function

    Public Shared Function GetItemPrices() As wsInputGetItemPrices
        Return New wsInputGetItemPrices With {
                .Article = 1001
            }
    End Function

    ''' <summary>
    ''' Art2 9999999999999 is beyond the Int32 range, so Visual Basic types the literal as Long, and
    ''' Art2 must be a type wide enough to hold it. Art 0 to 9999999999999 and Dept 0 to 999 take in
    ''' every code of up to thirteen and three digits. Paging asks for page 1 with 10 items, for
    ''' profile 2 and store 1.
    ''' </summary>
    Public Shared Function GetFullArticlesList() As xwsInputGetFullArticlesList
        Return New xwsInputGetFullArticlesList With {
                .ActualPage = 1,
                .AllowArticlesWithoutStock = True,
                .AllowArticlesWithPriceZero = False,
                .Art1 = 0,
                .Art2 = 9999999999999,
                .Dept1 = 0,
                .Dept2 = 999,
                .Description = "",
                .DescriptionQueryType = WebLink_Enums.StringSearchType.None,
                .IsArticleWeb = WebLink_Enums.WebArticleFilter.AllArticles,
                .ItemsPerPage = 10,
                .nField = WebLink_Enums.ArticleField.ArtCode,
                .nOrder = WebLink_Enums.OrderType.ASC,
                .PriceType = WebLink_Enums.ArticlePriceType.Price1,
                .ProfileCode = 2,
                .Store = 1
            }
    End Function
    ''' <summary>
    ''' Uses the same code ranges and paging as GetFullArticlesList, without the store, stock, price
    ''' or web filters.
    ''' </summary>
    Public Shared Function GetPOSArticlesList() As wsInputGetPOSArticlesList
        Return New wsInputGetPOSArticlesList With {
                .ActualPage = 1,
                .Art1 = 0,
                .Art2 = 9999999999999,
                .Dept1 = 0,
                .Dept2 = 999,
                .Description = "",
                .DescriptionQueryType = WebLink_Enums.StringSearchType.None,
                .ItemsPerPage = 10,
                .nField = WebLink_Enums.ArticleField.ArtCode,
                .nOrder = WebLink_Enums.OrderType.ASC,
                .ProfileCode = 2
            }
    End Function

    ''' <summary>
    ''' The lower bounds start at 1 here, not at 0 as in the list samples.
    ''' </summary>
    Public Shared Function ExportArticles() As wsInputExportArticles
        Return New wsInputExportArticles With {
                .Art1 = 1,
                .Art2 = 9999999999999,
                .Dept1 = 1,
                .Dept2 = 999,
                .Disc = 0,
                .TypePrice = 1,
                .Modified = False
            }
    End Function

    ''' <summary>
    ''' The five prices rise by 1 from 1.05 to 5.05. Price1 1.05 is also the price sent for article
    ''' 1001 in CreateMultichannelOrder.
    ''' </summary>
    Public Shared Function ModifyPrices() As wsInputModifyPrices
        Return New wsInputModifyPrices With {
                .AllProfiles = False,
                .ProfilesList = New List(Of ProfilesListInfo) From
                        {
                            New ProfilesListInfo With {.Profile = 1, .ProfileName = "PERFIL 1"}
                        },
                .ArticlesData = New ArticlePricesType With {
                    .ArtCode = 1001,
                    .ArtDescription = "Coca - Cola",
                    .Dct1 = 0,
                    .Dct2 = 0,
                    .Dct3 = 0,
                    .Dct4 = 0,
                    .Dct5 = 0,
                    .Price1 = 1.05,
                    .Price2 = 2.05,
                    .Price3 = 3.05,
                    .Price4 = 4.05,
                    .Price5 = 5.05
                }
            }
    End Function
    Public Shared Function ModifyArticleAndUpdateProfiles() As wsInputModifyArticleAndUpdateProfiles
        ' Starts from the create sample's article data, so both requests carry the same prices,
        ' department, taxes and flags. CreateArticleAndUpdateProfiles builds a new object on every
        ' call, so the changes below do not reach later create requests. Any field changed in that
        ' method still changes this request as well.
        Dim data As ExportArticleListDataType = CreateArticleAndUpdateProfiles().ArticleData
        ' The create sample sends ArtCode 0 together with AutomaticCode True. This request has no
        ' AutomaticCode and names article 1 directly.
        data.ArtCode = 1
        data.ArtDescription = "ARTÍCULO DE BROMA"
        data.ExtendedArtDescription = "Descripción extendida modificada desde WeblinkRestAPI"

        ' Only ArticleData is shared with the create sample. The profile list is built again here,
        ' so an edit to the create sample's ProfilesList has to be repeated here to keep the two
        ' alike.
        Return New wsInputModifyArticleAndUpdateProfiles With {
                .AllProfiles = False,
                .ProfilesList = New List(Of ProfilesListInfo) From
                {
                    New ProfilesListInfo With {.Profile = 1, .ProfileName = "PERFIL 1"}
                },
            .ArticleData = data
        }
    End Function

    Public Shared Function ExportCustomers() As wsInputExportCustomers
        Return New wsInputExportCustomers With {
                .Customer1 = 1,
                .Customer2 = 999999
            }
    End Function
    ''' <summary>
    ''' The code is fixed at 33 with Overwrite True, so every run sends the same customer code.
    ''' PerDiscount 15 sits alongside payment mode, representative, area, tax and rate codes that
    ''' are all 1.
    ''' </summary>
    Public Shared Function CreateCustomer() As wsInputCreateCustomer
        Return New wsInputCreateCustomer With {
            .Code = 33,
            .FiscalName = "CLIENTE DE GESTIÓN",
            .CommercialName = "CLI. GEST.",
            .Address = "C/ MAYOR, 21",
            .PostCode = "17520",
            .Town = "PUIGCERDA",
            .Province = "GIRONA",
            .LandLine = "900 000 000",
            .MobilePhone = "600 00 00 00",
            .FIN = "11223344-Y",
            .Email = "cliente@correo.example",
            .PerDiscount = 15,
            .PaymentMode = 1,
            .Representative = 1,
            .AreaCode = 1,
            .TAVCode = 1,
            .RateCode = 1,
            .Overwrite = True
            }
    End Function

    ''' <summary>
    ''' Builds a restaurant order with one line of each item type: standard, standard with comments
    ''' and a supplement, fastfood and menu. The order Total and the single payment Amount are both
    ''' 25.75, which equals the sum of Units × (Price + Supplement) over the four lines: 2 × 1.05 +
    ''' (3.01 + 3.61) + 6.01 + (10.02 + 1) = 2.10 + 6.62 + 6.01 + 11.02. If any price, unit count or
    ''' supplement changes, both 25.75 values must be recomputed to keep matching that sum.
    ''' </summary>
    Public Shared Function CreateMultichannelOrder() As xwsInputCreateMultichannelOrder
        ' The fastfood and menu contents are not typed properties of OrderItem. Json.NET
        ' serializes them into the OrderItemTypeMetaInfo string, so the nested structure travels
        ' as text, and its shape goes with the OrderItemType set on the same item (FastFood or
        ' Menu). The burger line's Supplement of 3.61 is the Price 3.61 × Units 1 of its only
        ' supplement entry. The menu line's Supplement of 1 is the supplement of its first menu
        ' choice. Lin runs 1 to 4 with no repeats, as the field comment requires. Preparation time
        ' is fixed at 30 minutes before execution time, both as strings with the zone marker z.
        Dim inputData As xwsInputCreateMultichannelOrder = New xwsInputCreateMultichannelOrder With {
                .EmployeeId = 1,
                .ItemsProfileId = 1,
                .OrderEndType = EnumOrderEndType.AutomaticEnd,
                .Invoice = False,
                .OrderOperationType = EnumOrderOperationType.CheckAndCreateOrder,
                .Order = New MultichannelOrder With {
                    .MarketplaceOrderId = "123456789",   'ID externo de la orden. Debe ser único
                    .MarketId = 1,
                    .MarketName = "Restaurante RENVEREL Test",
                    .OrderId = 0,     'Codigo unico de la orden para el modulo de origen. Su valor debe estar informado si se quieren hacer operaciones de modificación o cancelación de lineas de la orden
                    .PosId = 1,      'Terminal en el que se importa la orden
                    .Type = 0,         'Tipo de consumición: 0=Mostrador, 1=Comer, 2=Llevar.
                    .RoomNumber = 0,
                    .TableNumber = 0,
                        .Customer = New OrderCustomer With {
                            .Id = 0,                        'Si se necesita obtener el ID del cliente existente --> .Id = GetMarketplaceCustomerId();
                            .Name = "Cliente Test 1 (WEB)",
                            .AddressStreet = "c\ del río",
                            .MobileNumber = "111666111",
                            .LandlineNumber = "555 11111111",
                            .TaxId = "1234567Q",
                            .TaxType = 1,
                            .CountryCode = 0
                            },
                            .Items = New List(Of OrderItem) From
                            {
                                New OrderItem With {
                                    .Id = 1001,         'Código del artículo
                                    .Lin = 1,            'Linea en la que queremos dar de alta el artículo. No puede haber dos líneas con el mismo valor. En en caso de dar de alta artículo en combinados o propociones por kilo,
                                    .Name = "Coca-Cola",
                                    .Units = 2,
                                    .Price = 1.05,
                                    .Supplement = 0,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 2.1,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 10,       'Porcentaje de IVA del artículo
                                    .TyC_D1 = 0,       'Información adicional de color o talla (Depende del módulo al que se esté exportando, puede ser obligatorio o no)  Si esta propiedad se utiliza, deben estar informadas también las propiedades .TyC_D2 y .TyC_D3.
                                    .TyC_D2 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y .TyC_D3
                                    .TyC_D3 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y TyC_D2
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.Standard
                                },
                                New OrderItem With {
                                    .Id = 7002,         'Código del artículo
                                    .Lin = 2,            'Linea en la que queremos dar de alta el artículo. No puede haber dos líneas con el mismo valor. En en caso de dar de alta artículo en combinados o propociones por kilo,
                                    .Name = "HAMBUGUESA CON TOMATE F.F.",
                                    .Units = 1,
                                    .Price = 3.01,
                                    .Supplement = 3.61,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 6.62,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 10,
                                    .TyC_D1 = 0,       'Información adicional de color o talla (Depende del módulo al que se esté exportando, puede ser obligatorio o no)  Si esta propiedad se utiliza, deben estar informadas también las propiedades .TyC_D2 y .TyC_D3.
                                    .TyC_D2 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y .TyC_D3
                                    .TyC_D3 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y TyC_D2
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.Standard,
                                    .Comments = New List(Of OrderItemComment) From {
                                        New OrderItemComment With {.Id = 8, .Name = "CON SALSA ROSA", .Units = 1},
                                        New OrderItemComment With {.Id = 4, .Name = "CON ENSALADA", .Units = 1}
                                    },
                                    .Supplements = New List(Of OrderItemSupplement) From {
                                        New OrderItemSupplement With {
                                            .Id = 11013,
                                            .Name = "PIMIENTOS",
                                            .Price = 3.61,
                                            .Units = 1,
                                            .Total = 3.61,
                                            .Comments = New List(Of OrderItemComment) From {
                                                New OrderItemComment With {.Id = 99, .Name = "Pimientos rojos", .Units = 1}
                                            }
                                        }
                                    }
                                },
                                New OrderItem With {
                                    .Id = 19001,         'Código del artículo, ha de ser un fastfood
                                    .Lin = 3,            'Linea en la que queremos dar de alta el artículo. No puede haber dos líneas con el mismo valor. En en caso de dar de alta artículo en combinados o propociones por kilo,
                                    .Name = "PIZZA MARGARITA",
                                    .Units = 1,
                                    .Price = 6.01,
                                    .Supplement = 0,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 6.01,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 10,       'Porcentaje de IVA del artículo
                                    .TyC_D1 = 0,       'Información adicional de color o talla (Depende del módulo al que se esté exportando, puede ser obligatorio o no)  Si esta propiedad se utiliza, deben estar informadas también las propiedades .TyC_D2 y .TyC_D3.
                                    .TyC_D2 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y .TyC_D3
                                    .TyC_D3 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y TyC_D2
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.FastFood,
                                    .OrderItemTypeMetaInfo = JsonConvert.SerializeObject(
                                        New MultichannelOrder_FastfoodDataType With {
                                            .FixedItems = New List(Of MultichannelOrder_FastfoodItemDataType) From
                                            {'Obligatorios (Columna de contenidos fijos de la FF,algunos opcionales, evitan cambios de variante)
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 314, .Description = "TOMATE KG", .Units = 1},
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 207, .Description = "QUESO RALLADO KG", .Units = 1},
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 354, .Description = "JAMÓN DULCE KG", .Units = 1},
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 358, .Description = "OREGANO BOTE KG", .Units = 1}
                                            },
                                            .VariableItems = New List(Of MultichannelOrder_FastfoodItemDataType) From
                                            {'Opcionales (Son contenidos variables de la FF, opcionales, no incluyen obligatoriamente el código de variante en 4º, 5º y 6º dígito)
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 334, .Description = "PIÑA NATURAL KG", .Units = 1},
                                                New MultichannelOrder_FastfoodItemDataType With {.Id = 345, .Description = "ACEITUNAS RELLENAS KG", .Units = 1}
                                            }
                                        }
                                    )
                                },
                                New OrderItem With {
                                    .Id = 18001,         'Código del artículo, ha de ser un MENÚ
                                    .Lin = 4,            'Linea en la que queremos dar de alta el artículo. No puede haber dos líneas con el mismo valor. En en caso de dar de alta artículo en combinados o propociones por kilo,
                                    .Name = "MENÚ DEL DÍA",
                                    .Units = 1,
                                    .Price = 10.02,
                                    .Supplement = 1,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 11.02,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 10,       'Porcentaje de IVA del artículo
                                    .TyC_D1 = 0,       'Información adicional de color o talla (Depende del módulo al que se esté exportando, puede ser obligatorio o no)  Si esta propiedad se utiliza, deben estar informadas también las propiedades .TyC_D2 y .TyC_D3.
                                    .TyC_D2 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y .TyC_D3
                                    .TyC_D3 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y TyC_D2
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.Menu,
                                    .OrderItemTypeMetaInfo = JsonConvert.SerializeObject(
                                        New MultichannelOrder_MenuDataType With {
                                            .Items = New List(Of MultichannelOrder_MenuItemDataType) From
                                            {
                                                New MultichannelOrder_MenuItemDataType With {.Id = 100026, .Group = 1, .Description = "PAELLA MIXTA MENU", .Supplement = 1, .Units = 1},
                                                New MultichannelOrder_MenuItemDataType With {.Id = 100038, .Group = 2, .Description = "CALAMARES EN SU TINTA MENU", .Supplement = 0, .Units = 1},
                                                New MultichannelOrder_MenuItemDataType With {.Id = 100043, .Group = 3, .Description = "MACEDONIA FRUTAS MENU", .Supplement = 0, .Units = 1},
                                                New MultichannelOrder_MenuItemDataType With {.Id = 1001, .Group = 4, .Description = "Coca-Cola", .Supplement = 0, .Units = 1}
                                            }
                                        }
                                    )
                                }
                            },
                            .Discount = 0,          'Descuento aplicado a la orden
                            .DiscountPct = False,    'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                            .ExecutionTime = "2020-09-01T16:54:35z",
                            .PreparationTime = "2020-09-01T16:24:35z",
                            .Comments = "",
                            .Payments = New List(Of OrderPayment) From
                            {
                                New OrderPayment With {.TenderId = 1, .Amount = 25.75, .PaymentId = "id_pago_en_paypal"}
                            },
                            .Total = 25.75,           'Total final de la orden
                            .AlreadyInvoiced = False
                            }
                        }
        Return inputData

    End Function

    ''' <summary>
    ''' Fashion variant of the order above, with one standard line and one SizeAndColor line that
    ''' sets TyC_D1. Total and the payment Amount are both 34.95 = 19.95 + 15. MarketplaceOrderId is
    ''' "123456789", the same value CreateMultichannelOrder sends, and the field comment requires it
    ''' to be unique. Sending both samples to one service therefore repeats that ID. Invoice,
    ''' AlreadyInvoiced and the customer's TaxType and CountryCode are left unset here, unlike in
    ''' CreateMultichannelOrder.
    ''' </summary>
    Public Shared Function CreateMultichannelOrderTyC() As xwsInputCreateMultichannelOrder
        Dim inputData As xwsInputCreateMultichannelOrder = New xwsInputCreateMultichannelOrder With {
                .EmployeeId = 1,
                .ItemsProfileId = 1,
                .OrderEndType = EnumOrderEndType.AutomaticEnd,
                .OrderOperationType = EnumOrderOperationType.CheckAndCreateOrder,
                .Order = New MultichannelOrder With {
                    .MarketplaceOrderId = "123456789",   'ID externo de la orden. Debe ser único
                    .MarketId = 1,
                    .MarketName = "Restaurante RENVEREL Test",
                    .OrderId = 0,     'Codigo unico de la orden para el modulo de origen. Su valor debe estar informado si se quieren hacer operaciones de modificación o cancelación de lineas de la orden
                    .PosId = 1,      'Terminal en el que se importa la orden
                    .Type = 0,         'Tipo de consumición: 0=Mostrador, 1=Comer, 2=Llevar.
                    .RoomNumber = 0,
                    .TableNumber = 0,
                        .Customer = New OrderCustomer With {
                            .Id = 0,                        'Si se necesita obtener el ID del cliente existente --> .Id = GetMarketplaceCustomerId();
                            .Name = "Cliente Test 1 (WEB)",
                            .AddressStreet = "c\ del río",
                            .AddressNumber = "1",
                            .MobileNumber = "111666111",
                            .LandlineNumber = "555 11111111",
                            .TaxId = "1234567Q"
                            },
                            .Items = New List(Of OrderItem) From
                            {
                                New OrderItem With {
                                    .Id = 7001,         'Código del artículo
                                    .Lin = 1,            'Linea en la que queremos dar de alta el artículo. No puede haber dos líneas con el mismo valor. En en caso de dar de alta artículo en combinados o propociones por kilo,
                                    .Name = "FOULARD ESTAMPADO FLECOS",
                                    .Units = 1,
                                    .Price = 19.95,
                                    .Supplement = 0,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 19.95,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 21,       'Porcentaje de IVA del artículo
                                    .TyC_D1 = 0,
                                    .TyC_D2 = 0,
                                    .TyC_D3 = 0,
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.Standard
                                },
                                New OrderItem With {
                                    .Id = 3002,              'Código del artículo, ha de estar dado de alta en el WEB LINK
                                    .Lin = 2,                'Número de línea que representa el artículo en la orden (No repetible)
                                    .Name = "CAMISA SIN MANGAS ALGODÓN - M",
                                    .Units = 1,
                                    .Price = 15,
                                    .OnSale = False,       'True: Si la venta es en regimen de IVA de segunda mano, False: Resto de ventas
                                    .Supplement = 0,
                                    .Discount = 0,      'Si aplicamos descuento a la línea
                                    .DiscountPct = False,   'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                                    .Total = 15,         'Importe total final de la línea. CUIDADO Tener en cuenta el suplemento en caso de que se haya usado
                                    .VatPct = 21,
                                    .TyC_D1 = 3,       'Información adicional de color o talla (Depende del módulo al que se esté exportando, puede ser obligatorio o no)  Si esta propiedad se utiliza, deben estar informadas también las propiedades .TyC_D2 y .TyC_D3.
                                    .TyC_D2 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y .TyC_D3
                                    .TyC_D3 = 0,       'Si esta propiedad se utiliza, deben estar informadas tambien las propiedades .TyC_D1 y TyC_D2
                                    .OrderItemType = WebLink_Enums.EnumOrderItemType.SizeAndColor
                                }
                            },
                            .Discount = 0,          'Descuento aplicado a la orden
                            .DiscountPct = False,    'True: El descuento anterior es un porcentaje, False: El descuento anterior es un importe
                            .ExecutionTime = "2020-09-01T16:54:35z",
                            .PreparationTime = "2020-09-01T16:24:35z",
                            .Comments = "",
                            .Payments = New List(Of OrderPayment) From
                            {
                                New OrderPayment With {.TenderId = 1, .Amount = 34.95, .PaymentId = "4j12klj12ñk3j412n341k2341k34j"}
                            },
                            .Total = 34.95           'Total final de la orden
                            }
                        }
        Return inputData

    End Function

    ''' <summary>
    ''' OrderId 1 selects the order by its code, while the create samples send OrderId 0.
    ''' </summary>
    Public Shared Function GetMultichannelOrder() As xwsInputGetMultichannelOrder
        Return New xwsInputGetMultichannelOrder With {
                .OrderIdentifier = New OrderIdentifier With {
                    .OrderId = 1
                }
            }
    End Function

    ''' <summary>
    ''' PosId 1 is the terminal the sample orders are imported into.
    ''' </summary>
    Public Shared Function CancelOrder() As wsInputCancelOrder
        Return New wsInputCancelOrder With {
                .PosId = 1,
                .OrderId = 1
            }
    End Function

    Public Shared Function GetCommentsProfiles() As wsInputGetCommentsProfiles
        Return New wsInputGetCommentsProfiles With {
                .Profile1 = 1
            }
    End Function

    Public Shared Function GetDepartmentListOfProfile() As wsInputGetDepartmentListOfProfile
        Return New wsInputGetDepartmentListOfProfile With {
                .ProfileId = 1
            }
    End Function
    ''' <summary>
    ''' The code is fixed at 77 with Overwrite True, so every run sends the same department code.
    ''' </summary>
    Public Shared Function CreateDepartment() As wsInputCreateDepartment
        Return New wsInputCreateDepartment With {
            .Code = 77,
            .Description = "DEPTO. WEBLINK",
            .ShortDescription = "D. WEB.",
            .GraphDescription1 = "D. WEB.",
            .GraphDescription2 = "",
            .GraphDescription3 = "",
            .Overwrite = True
            }

    End Function

    ''' <summary>
    ''' This type names its list ProfileList, not ProfilesList as in the article requests. Code 0
    ''' goes with AutomaticCode True, as in the article create sample.
    ''' </summary>
    Public Shared Function CreateDepartmentAndUpdateProfiles() As wsInputCreateDepartmentAndUpdateProfiles
        Return New wsInputCreateDepartmentAndUpdateProfiles With {
            .AllProfiles = False,
            .ProfileList = New List(Of ProfilesListInfo) From
            {
                New ProfilesListInfo With {.Profile = 1, .ProfileName = "PERFIL 1"}
            },
            .AutomaticCode = True,
            .Code = 0,
            .ShortDescription = "D. WEB.",
            .Description = "Departamento creado desde Weblink",
            .GraphDescription1 = "DEPT",
            .GraphDescription2 = "TEST",
            .GraphDescription3 = "WEBLINK",
            .PrinterLevel = 1
            }
    End Function

    ''' <summary>
    ''' Paging is ItemsPerPage 0 with ActualPage -1, unlike the article lists, which ask for page 1
    ''' of 10 items. The text filter is Contains with an empty Description.
    ''' </summary>
    Public Shared Function GetDepartmentList() As wsInputGetDepartmentList
        Return New wsInputGetDepartmentList With {
                .Dept1 = 0,
                .Dept2 = 999,
                .Description = "",
                .DescriptionQueryType = WebLink_Enums.StringSearchType.Contains,
                .nField = WebLink_Enums.GetDepartmentField.DeptCode,
                .nOrder = WebLink_Enums.OrderType.ASC,
                .ItemsPerPage = 0,
                .ActualPage = -1
            }
    End Function

    ''' <summary>
    ''' Worked total for PaymentAmount 22.57. The line amounts are 2 × 1.80 = 3.60, then 3 × 1.20 =
    ''' 3.60 less its 5 % line discount = 3.42, then 6 × 3.01 = 18.06, for a sum of 25.08. The 10 %
    ''' document discount (DiscountPct True) brings that to 22.572, sent as 22.57. A change to any
    ''' price, quantity or discount means recomputing this amount.
    ''' </summary>
    Public Shared Function CreateDocument_Comercio() As wsInputCreateDocument
        ' DocDate uses Date.Today, so it carries no time of day, unlike the Date.Now values in the
        ' stock samples. UpdateStock is True here and False in CreateDocument_TallaColor.
        Return New wsInputCreateDocument With {
                .DocDate = Date.Today,
                .PosId = 1,
                .EmployeeId = 2,
                .PaymentId = 2,
                .PaymentAmount = 22.57,
                .DiscountPct = True,
                .Discount = 10,
                .UpdateStock = True,
                .Customer = New DocumentCustomer With {
                .Id = 999999,
                .Name = "CLIENTE WEB LINK",
                .Address = "PLAZA MAYOR 5, Escalera B, 2º 1ª",
                .ZipCode = "17520",
                .City = "PUIGCERDÀ",
                .TaxId = "11111111H"
            },
                .Items = New List(Of DocumentItem) From
            {
                New DocumentItem With {.Id = 3001, .Name = "ACEITE", .Units = 2, .Price = 1.8, .VatPct = 10},
                New DocumentItem With {.Id = 3004, .Name = "ARROZ", .Units = 3, .Price = 1.2, .Discount = 5, .DiscountPct = True, .VatPct = 10},
                New DocumentItem With {.Id = 3005, .Name = "ATÚN", .Units = 6, .Price = 3.01, .VatPct = 10}
            }
            }
    End Function

    ''' <summary>
    ''' PaymentAmount 40.18 follows the same rule. The first line is 26 less 5 % = 24.70, plus 19.95
    ''' for the second gives 44.65, and less the 10 % document discount gives 40.185, sent as 40.18.
    ''' The first line is marked TyC with AlternTyC 56. The customer is referenced by Id 3 only,
    ''' with no name or address.
    ''' </summary>
    Public Shared Function CreateDocument_TallaColor() As wsInputCreateDocument
        Return New wsInputCreateDocument With {
                .DocDate = Date.Today,
                .PosId = 1,
                .EmployeeId = 2,
                .PaymentId = 2,
                .PaymentAmount = 40.18,
                .DiscountPct = True,
                .Discount = 10,
                .UpdateStock = False,
                .Customer = New DocumentCustomer With {
                .Id = 3
            },
                .Items = New List(Of DocumentItem) From
            {
                New DocumentItem With {
                    .Id = 3001,
                    .Name = "CAMISA MUJER MANGA CORTA",
                    .Units = 1,
                    .Price = 26,
                    .Discount = 5,
                    .DiscountPct = True,
                    .VatPct = 21,
                    .TyC = True,
                    .AlternTyC = 56
                },
                New DocumentItem With {
                    .Id = 7001,
                    .Name = "FOULARD ESTAMPADO FLECOS",
                    .Units = 1,
                    .Price = 19.95,
                    .VatPct = 21
                }
            }
            }
    End Function

    Public Shared Function GetFastfoodDefinition() As xwsInputGetFastfoodDefinition
        Return New xwsInputGetFastfoodDefinition With {
                .FastfoodId = 1
            }
    End Function

    Public Shared Function GetPoints() As wsInputGetPoints
        Return New wsInputGetPoints With {
                .Customer = 1
            }
    End Function

    ''' <summary>
    ''' Works on customer 1, the same customer code GetPoints reads.
    ''' </summary>
    Public Shared Function AddPoints() As wsInputAddPoints
        Return New wsInputAddPoints With {
                .Customer = 1,
                .PointsAdded = 7,
                .Reason = "GRATIFICACIÓN"
            }
    End Function

    Public Shared Function GetMenuDefinition() As xwsInputGetMenuDefinition
        Return New xwsInputGetMenuDefinition With {
                .MenuId = 1
            }
    End Function

    Public Shared Function GetPackDefinition() As xwsInputGetPackDefinition
        Return New xwsInputGetPackDefinition With {
                .PackId = 1
            }
    End Function

    Public Shared Function GetTenderList() As wsInputGetTenderList
        Return New wsInputGetTenderList
    End Function

    Public Shared Function GetPOSTenderList() As wsInputGetPOSTenderList
        Return New wsInputGetPOSTenderList With {
                .POSId = 1
            }
    End Function

    Public Shared Function GetVersion() As wsInputGetVersion
        Return New wsInputGetVersion
    End Function

    Public Shared Function GetApplicationVersion() As wsInputGetApplicationVersion
        Return New wsInputGetApplicationVersion With {
                .Application = 84
            }
    End Function

    Public Shared Function GetProfilesListCreateArticle() As wsInputGetProfilesListCreateArticle
        Return New wsInputGetProfilesListCreateArticle With {
                .DeptoCode = 1
            }
    End Function
    Public Shared Function GetProfilesListModifyArticle() As wsInputGetProfilesListModifyArticle
        Return New wsInputGetProfilesListModifyArticle With {
                .ArtCode = 1001
            }
    End Function

    Public Shared Function GetProfilesListCreateDepartment() As wsInputGetProfilesListCreateDepartment
        Return New wsInputGetProfilesListCreateDepartment
    End Function

    ''' <summary>
    ''' InitialDate and FinalDate come from Date.Now, so the window is 48 hours centred on the
    ''' moment of the call and moves with every run. Called at 10:00, it spans 10:00 the day before
    ''' to 10:00 the day after. The exported documents can therefore differ between runs.
    ''' </summary>
    Public Shared Function ExportDocumentsByExportProfile() As wsInputExportDocumentsByExportProfile
        Return New wsInputExportDocumentsByExportProfile With {
                .ExportProfileCode = 1,
                .InitialDate = Date.Now.AddDays(-1),
                .FinalDate = Date.Now.AddDays(1),
                .IncludeBalances = True,
                .OnlyLastMovements = False
            }
    End Function

    ''' <summary>
    ''' Uses the same moving 48-hour window as ExportDocumentsByExportProfile.
    ''' </summary>
    Public Shared Function ExportStockAndSalesSummaryByExportProfile() As wsInputExportStockAndSalesSummaryByExportProfile
        Return New wsInputExportStockAndSalesSummaryByExportProfile With {
                .ExportProfileCode = 1,
                .InitialDate = Date.Now.AddDays(-1),
                .FinalDate = Date.Now.AddDays(1)
            }
    End Function

    ''' <summary>
    ''' Uses the same moving 48-hour window, with OnlyLastMovements False as in the documents export
    ''' and no IncludeBalances.
    ''' </summary>
    Public Shared Function ExportManagmentDocumentsByExportProfile() As wsInputExportManagmentDocumentsByExportProfile
        Return New wsInputExportManagmentDocumentsByExportProfile With {
                .ExportProfileCode = 1,
                .InitialDate = Date.Now.AddDays(-1),
                .FinalDate = Date.Now.AddDays(1),
                .OnlyLastMovements = False
            }
    End Function

    ''' <summary>
    ''' Unlike the Date.Now export samples, the date range here is fixed, so the result does not
    ''' depend on when the method runs. The other filters are the supplier range 1 to 2 and the
    ''' serial range from an empty string to "zzzzzz".
    ''' </summary>
    Public Shared Function ExportPurchaseNotes() As wsInputExportPurchaseNotes
        Return New wsInputExportPurchaseNotes With {
                .ExportProfileCode = 1,
                .InitialSerial = "",
                .FinalSerial = "zzzzzz",
                .InitialSupplier = 1,
                .FinalSupplier = 2,
                .InitialDate = New Date(2022, 10, 1),
                .FinalDate = New Date(2022, 11, 7)
            }
    End Function

    ''' <summary>
    ''' The code is fixed at 55 with Overwrite True, so every run sends the same family code.
    ''' </summary>
    Public Shared Function CreateFamily() As wsInputCreateFamily
        Return New wsInputCreateFamily With {
                .Code = 55,
                .Description = "FAMILIA WEBLINK",
                .Overwrite = True
            }
    End Function

    ''' <summary>
    ''' The code is fixed at 88 with Overwrite True, so every run sends the same subfamily code.
    ''' </summary>
    Public Shared Function CreateSubfamily() As wsInputCreateSubfamily
        Return New wsInputCreateSubfamily With {
                .Code = 88,
                .Description = "SUBFAMILIA WEBLINK",
                .Overwrite = True
            }
    End Function

    ''' <summary>
    ''' Identical to GetStock_CodigoAlternativo except for Altern, which is 0 here and 8 there.
    ''' </summary>
    Public Shared Function GetStock() As wsInputGetStock
        Return New wsInputGetStock With {
                .Article = 1001,
                .Altern = 0,
                .Store = 1
            }
    End Function
    Public Shared Function GetStock_CodigoAlternativo() As wsInputGetStock
        Return New wsInputGetStock With {
                .Article = 1001,
                .Altern = 8,
                .Store = 1
            }
    End Function

    ''' <summary>
    ''' Each entry pairs an article with an Altern value, and this sample uses Altern 0 for both.
    ''' </summary>
    Public Shared Function GetListStock() As wsInputGetListStock
        Return New wsInputGetListStock With {
                .Store = 1,
                .Articles = New List(Of ArticleListItem) From
                {
                    New ArticleListItem With {.Article = 1001, .Altern = 0},
                    New ArticleListItem With {.Article = 1002, .Altern = 0}
                }
            }
    End Function

    ''' <summary>
    ''' The same article can appear several times when the Altern values differ. Here 1001 is asked
    ''' for with four alternative codes.
    ''' </summary>
    Public Shared Function GetListStock_CodigoAlternativo() As wsInputGetListStock
        Return New wsInputGetListStock With {
                .Store = 1,
                .Articles = New List(Of ArticleListItem) From
                {
                    New ArticleListItem With {.Article = 1001, .Altern = 1},
                    New ArticleListItem With {.Article = 1001, .Altern = 2},
                    New ArticleListItem With {.Article = 1001, .Altern = 888},
                    New ArticleListItem With {.Article = 1001, .Altern = 7}
                }
            }
    End Function

    Public Shared Function GetItemCostPrices() As wsInputGetItemCostPrices
        Return New wsInputGetItemCostPrices With {
                .Article = 1001
            }
    End Function

    ''' <summary>
    ''' The codes are passed as a List(Of Long), so one request can name several articles.
    ''' </summary>
    Public Shared Function GetItemsCostPrices() As wsInputGetItemsCostPrices
        Return New wsInputGetItemsCostPrices With {
                .Articles = New List(Of Long) From
                {
                    1001, 1002, 1003
                }
            }
    End Function

    ''' <summary>
    ''' DateReg uses Date.Now, so it carries the current time of day. The empty sD1 to sD3 leave
    ''' size and colour out, while the TyC variant fills all three.
    ''' </summary>
    Public Shared Function Regularizations() As wsInputRegularizations
        Return New wsInputRegularizations With {
                .Article = 1001,
                .CodReg = 1,
                .DateReg = Date.Now,
                .Store = 1,
                .Units = 9,
                .sD1 = "",
                .sD2 = "",
                .sD3 = ""
            }
    End Function

    ''' <summary>
    ''' The same movement as Regularizations, but with sD1 to sD3 set as strings and store 3 instead
    ''' of store 1.
    ''' </summary>
    Public Shared Function Regularizations_TyC() As wsInputRegularizations
        Return New wsInputRegularizations With {
                .Article = 1001,
                .CodReg = 1,
                .DateReg = Date.Now,
                .Store = 3,
                .Units = 7,
                .sD1 = "85",
                .sD2 = "B",
                .sD3 = "BLANCO"
            }
    End Function

    ''' <summary>
    ''' Moves 6 units of article 1001 from store 1 to store 2, with sD1 to sD3 empty as in the plain
    ''' regularization.
    ''' </summary>
    Public Shared Function Transfers() As wsInputTransfers
        Return New wsInputTransfers With {
                .Article = 1001,
                .CodTransfer = 1,
                .DateTransfer = Date.Now,
                .StoreFrom = 1,
                .StoreTo = 2,
                .Units = 6,
                .sD1 = "",
                .sD2 = "",
                .sD3 = ""
            }
    End Function

    ''' <summary>
    ''' Size-and-colour transfer from store 3 to store 4, using the same sD1 to sD3 values as
    ''' Regularizations_TyC.
    ''' </summary>
    Public Shared Function Transfers_TyC() As wsInputTransfers
        Return New wsInputTransfers With {
                .Article = 1001,
                .CodTransfer = 1,
                .DateTransfer = Date.Now,
                .StoreFrom = 3,
                .StoreTo = 4,
                .Units = 7,
                .sD1 = "85",
                .sD2 = "B",
                .sD3 = "BLANCO"
            }
    End Function

    ''' <summary>
    ''' Units is negative here (-5), while the alternative-code sample sends +3, so the two samples
    ''' cover both signs.
    ''' </summary>
    Public Shared Function UpdateStock() As wsInputUpdateStock
        Return New wsInputUpdateStock With {
                .Article = 1001,
                .Altern = 0,
                .Units = -5,
                .CodReg = 1,
                .Store = 1,
                .DateReg = Date.Now
            }
    End Function

    Public Shared Function UpdateStock_CodigoAlternativo() As wsInputUpdateStock
        Return New wsInputUpdateStock With {
                .Article = 1001,
                .Altern = 1,
                .Units = 3,
                .CodReg = 1,
                .Store = 4,
                .DateReg = Date.Now
            }
    End Function

    ''' <summary>
    ''' Each InfoStock carries its own signed Units. The list mixes +3, -2 and +9 under one CodReg,
    ''' store and date.
    ''' </summary>
    Public Shared Function UpdateMassiveStock() As wsInputUpdateMassiveStock
        Return New wsInputUpdateMassiveStock With {
                .CodReg = 1,
                .Store = 1,
                .DateReg = Date.Now,
                .ArticlesList = New List(Of InfoStock) From
                {
                    New InfoStock With {.Article = 1001, .Units = 3},
                    New InfoStock With {.Article = 1002, .Units = -2},
                    New InfoStock With {.Article = 1003, .Units = 9}
                }
            }
    End Function

    ''' <summary>
    ''' Same shape as UpdateMassiveStock, with Units 25, -5 and -10.
    ''' </summary>
    Public Shared Function UpdateMassiveInventory() As wsInputUpdateMassiveInventory
        Return New wsInputUpdateMassiveInventory With {
                .CodReg = 1,
                .Store = 1,
                .DateReg = Date.Now,
                .ArticlesList = New List(Of InfoStock) From
                {
                    New InfoStock With {.Article = 1001, .Units = 25},
                    New InfoStock With {.Article = 1002, .Units = -5},
                    New InfoStock With {.Article = 1003, .Units = -10}
                }
            }
    End Function

    ''' <summary>
    ''' Uses the same profile IDs as the POS variant below.
    ''' </summary>
    Public Shared Function GetSupplementsProfile() As xwsInputGetEcommerceSupplementsProfile
        Return New xwsInputGetEcommerceSupplementsProfile With {
                .ArticlesProfileID = 1,
                .SupplementsProfileID = 1
            }
    End Function

    Public Shared Function GetPOSSupplementsProfile() As wsInputGetPOSSupplementsProfile
        Return New wsInputGetPOSSupplementsProfile With {
                .ArticlesProfileID = 1,
                .SupplementsProfileID = 1
            }
    End Function

    Public Shared Function GetSupplementsProfiles() As wsInputGetSupplementsProfiles
        Return New wsInputGetSupplementsProfiles With {
                .Profile1 = 1,
                .Profile2 = 999
            }
    End Function

    Public Shared Function GetInfoSAC() As wsInputGetInfoSAC
        Return New wsInputGetInfoSAC With {
                .ArtAlternRENVEREL = 1
            }
    End Function

    Public Shared Function GetItemSAC() As wsInputGetItemSAC
        Return New wsInputGetItemSAC With {
                .ArtCode = 1001
            }
    End Function

    Public Shared Function CallWaiter() As wsInputCallWaiter
        Return New wsInputCallWaiter With {
                .Room = 1,
                .Table = 2
            }
    End Function

    ''' <summary>
    ''' Uses a fixed date range, as ExportPurchaseNotes does. The template is chosen by
    ''' CodigoPlantilla rather than by ExportProfileCode.
    ''' </summary>
    Public Shared Function ExportDetailedSalesByExportProfile() As wsInputExportDetailedSales
        Return New wsInputExportDetailedSales With {
                .StartDate = New Date(2022, 3, 1),
                .EndDate = New Date(2022, 3, 10),
                .CodigoPlantilla = 1
            }
    End Function
End Class
