''' <summary>
''' Form class with no members of its own; all behaviour comes from CapaUtil.zFormBase.
''' </summary>
Public Class FacturasSustitutivasForm
    Inherits CapaUtil.zFormBase

#Region " FUNCIONES FORMS AUXILIARES "



#End Region

End Class
