Imports CapaDatos
Imports System.Data.SqlClient
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class ImportConfigForm3
#Region "Declaraciones"
#End Region

#Region "Inicialización"


#End Region

#Region "Programacion General Form"



#End Region
End Class
