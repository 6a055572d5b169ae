' Form derived from CapaUtil.FormBaseVisual that keeps private voucher values (TotalVale,
' EntregadoVale, ImporteVale, FechaVale, Propietario), a CapaUtil.zClsImpresion document and four
' read-only colors.
Imports CapaUtil.zModTiposTPV
Public Class VoucherSelectionForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Dim at class level makes these fields private, so only code inside this form can read or
    ''' change them.
    ''' </summary>
    Dim Propietario As Boolean
    Dim TotalVale As Decimal
    Dim EntregadoVale As Decimal
    Dim Documento As CapaUtil.zClsImpresion
    Dim FechaVale As Date
    Dim ImporteVale As Decimal
#Region "Inicialización"
#Region "Private"
    'Inicio/Fin de variables colores.
    Private ReadOnly ColorNormal As System.Drawing.Color
    ''' <summary>
    ''' ReadOnly fields can be assigned only in their declaration or in a constructor of this class.
    ''' </summary>
    Private ReadOnly ColorSeleccion As System.Drawing.Color
    Private ReadOnly ColorValido As System.Drawing.Color
    Private ReadOnly ColorGastado As System.Drawing.Color
#End Region
#End Region
#Region "Funciones Públicas"
#End Region
#Region "Eventos Visuales"
#End Region
#Region "Funciones Privadas"

#End Region

End Class
