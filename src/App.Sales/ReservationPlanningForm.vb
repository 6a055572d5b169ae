' Partial form part holding a selected table and a decimal amount, which callers read through the
' read-only Amount property.
Imports CapaDatos.BasesParaDatasets.RestauranteDataSet
Imports CapaDatos
Imports CapaRecursos.Temas
Imports CapaDatos_Stocks

Partial Public Class ReservationPlanningForm
    Inherits System.Windows.Forms.Form

#Region "Campos"
    Private selectedTable As CapaUtil.Taula
    Private amountValue As Decimal
#End Region
#Region "Propiedades publicas"
    ''' <summary>
    ''' Without a setter, amountValue can only change from code inside this class.
    ''' </summary>
    Public ReadOnly Property Amount() As Decimal
        Get
            Return amountValue
        End Get
    End Property
#End Region

End Class
