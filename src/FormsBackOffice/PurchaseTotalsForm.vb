' Declares a public Boolean flag, initially False, on this partial form class.
Option Strict Off
Option Explicit On

Imports CapaUtil
Imports CapaRecursos
Imports CapaStocks.FacturaCompraStock
Imports CapaStocks.DocumentoStock


Partial Public Class PurchaseTotalsForm

#Region " Variables Generales "

    ''' <summary>
    ''' As a Public field, code outside the form can read or reset it.
    ''' </summary>
    Public _isModified As Boolean = False

#End Region

End Class
