#Region "Imports"
Imports CapaUtil
#End Region

Partial Public Class ConexionVerDatosForm
#Region "CONSTANTES"
#End Region

#Region "LAYOUT"
#End Region

#Region "PROPIEDADES"

#End Region

#Region "VARIABLES"
#End Region
End Class
