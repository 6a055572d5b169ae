' Declares the PerfilFastFoodForm class, whose shown body holds only empty regions for properties,
' public methods and private methods.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos.Generic
Imports Infragistics.Win
Imports CapaDatos_Stocks

Public Class PerfilFastFoodForm

#Region " Propiedades "


#End Region

#Region " Métodos Públicos "


#End Region

#Region " Métodos Privados "


#End Region

End Class
