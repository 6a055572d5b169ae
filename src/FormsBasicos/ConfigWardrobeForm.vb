Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Partial Public Class ConfigWardrobeForm
    Inherits CapaUtil.zFormBase

#Region "Variables Locales"


#End Region

#Region "Loads"

#End Region

End Class
