' Declares per-instance state for a partial form class: two objects typed from CapaUtil and nine
' Decimal fields whose names refer to position and size.
Partial Public Class TariffCopyForm
    Dim fgFoco As CapaUtil.zClsFoco
    Dim ftecla As CapaUtil.zFormTeclado

    ''' <summary>
    ''' Each of these Decimal fields starts at zero until it is assigned.
    ''' </summary>
    Dim Ares_Top_Resolucion As Decimal
    Dim Ares_Left_Resolucion As Decimal
    Dim popupHeight_Resolucion As Decimal
    Dim popupWidth_Resolucion As Decimal
    Dim tpopupHeight_Resolucion As Decimal
    Dim tpopupWidth_Resolucion As Decimal
    Dim ppalWidth_Resolucion As Decimal
    Dim ppalHeight_Resolucion As Decimal
    Dim pieTop_Resolucion As Decimal


End Class
