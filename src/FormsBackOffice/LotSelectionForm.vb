' Declares a form class whose private fields hold two Boolean flags, two String values and three
' Decimal quantities.
Imports CapaUtil.Utilidades
Imports CapaUtil.Control
Imports CapaRecursos
Imports CapaDatos_Stocks

Public Class LotSelectionForm

    ''' <summary>
    ''' Until assigned, the Boolean fields start as False, the String fields as Nothing and the
    ''' Decimal fields as zero.
    ''' </summary>
    Private mAceptado As Boolean
    Private mCantidad As Decimal
    Private mArticulo As String
    Private mPermitirCrear As Boolean
    Private mLote As String
    Private mUnidades As Decimal
    Private mUnidadesSeleccionadas As Decimal

#Region "Creación"

#End Region

#Region "Destrucción"

#End Region

#Region "Eventos"

#End Region

End Class


#Region "DECLARACIONES VARIAS"
#End Region
