' Selects article fields by number; only ArtCode is set explicitly (1), and each later member
' counts up by one from the one before it. Inserting or reordering members therefore renumbers
' every field after them. The last member, BuyTAVPer, is 125.
Namespace WebLink_Enums
<Serializable()>
Public Enum ArticleField As Integer
    ArtCode = 1
    ''' <summary>
    ''' Implicit numbering starts here: ArtDescription is 2, and Price1 to Price5 take 3 to 7.
    ''' </summary>
    ArtDescription
    Price1
    Price2
    Price3
    Price4
    Price5
    Dct1
    Dct2
    Dct3
    Dct4
    Dct5
    DeptCode
    DeptDescription
    TAVCode
    TAVPer
    GraphDescrip1
    GraphDescrip2
    GraphDescrip3
    AuxPrinters
    PriceConfirmation
    Commissionable
    FreeDescription
    ModifiablePrice
    DontPrintTicketValue0
    Weight
    DontNotifyUnitsPrice0
    NotifyModifyPriceUnits
    TwoForOne
    MenuDish
    WebArticle
    IsCombinable
    CombinedDescription
    ''' <summary>
    ''' Combined prices: CombBasePrice1 to 5 are 34 to 38, and CombAuxPrice1 to 5 are 39 to 43.
    ''' </summary>
    CombBasePrice1
    CombBasePrice2
    CombBasePrice3
    CombBasePrice4
    CombBasePrice5
    CombAuxPrice1
    CombAuxPrice2
    CombAuxPrice3
    CombAuxPrice4
    CombAuxPrice5
    ActivateAlwaysCombined
    MandatoryCombined
    CombinedAssocType
    CombinedDepartmentAssoc
    CombinedMaxiscreenAssoc
    ApplyDiscountsInComb
    ''' <summary>
    ''' Proportion 1 has only a description (50); the Active and Amount groups start at Proportion2,
    ''' at 51 and 59.
    ''' </summary>
    Proportion1Description
    Proportion2Active
    Proportion3Active
    Proportion4Active
    Proportion5Active
    Proportion6Active
    Proportion7Active
    Proportion8Active
    Proportion9Active
    Proportion2Amount
    Proportion3Amount
    Proportion4Amount
    Proportion5Amount
    Proportion6Amount
    Proportion7Amount
    Proportion8Amount
    Proportion9Amount
    Proportion2Description
    Proportion3Description
    Proportion4Description
    Proportion5Description
    Proportion6Description
    Proportion7Description
    Proportion8Description
    Proportion9Description
    ''' <summary>
    ''' Each price tier covers proportions 2 to 9 in eight consecutive values: Price1 starts at 75
    ''' and Price2 at 83, up to PluDiscount at 115.
    ''' </summary>
    Proportion2Price1
    Proportion3Price1
    Proportion4Price1
    Proportion5Price1
    Proportion6Price1
    Proportion7Price1
    Proportion8Price1
    Proportion9Price1
    Proportion2Price2
    Proportion3Price2
    Proportion4Price2
    Proportion5Price2
    Proportion6Price2
    Proportion7Price2
    Proportion8Price2
    Proportion9Price2
    Proportion2Price3
    Proportion3Price3
    Proportion4Price3
    Proportion5Price3
    Proportion6Price3
    Proportion7Price3
    Proportion8Price3
    Proportion9Price3
    Proportion2Price4
    Proportion3Price4
    Proportion4Price4
    Proportion5Price4
    Proportion6Price4
    Proportion7Price4
    Proportion8Price4
    Proportion9Price4
    Proportion2Price5
    Proportion3Price5
    Proportion4Price5
    Proportion5Price5
    Proportion6Price5
    Proportion7Price5
    Proportion8Price5
    Proportion9Price5
    Proportion2PluDiscount
    Proportion3PluDiscount
    Proportion4PluDiscount
    Proportion5PluDiscount
    Proportion6PluDiscount
    Proportion7PluDiscount
    Proportion8PluDiscount
    Proportion9PluDiscount
    ApplyDiscountsInProp
    ''' <summary>
    ''' Added after the proportion block, as 124 and 125.
    ''' </summary>
    BuyTAVCode
    BuyTAVPer
End Enum
End Namespace
