Partial Public Class ConfigWordpressForm
#Region "         Variables "


#End Region

#Region "         BindingSource "

#End Region

#Region "         Funciones públicas "

#End Region

End Class
