' Declares a form built on FormBaseVisualConPie that holds four private fields: three Boolean
' flags and one Decimal value.
Imports CapaUtil
Imports CapaDatos
Imports AlvaLio
Imports CapaRecursos

Public Class DocumentSearchForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region " Declaraciones Privadas y Publicas "

    Private mDocumentoEncontrado As Boolean
    Private mBusquedaPorSerie As Boolean
    Private mNumeroDocumento As Decimal
    Private mCargando As Boolean

#End Region

End Class
