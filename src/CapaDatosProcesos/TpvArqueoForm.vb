' Declares private per-instance fields of the form class, each starting at its type's default
' value: Nothing, zero or False.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaDatos.Datos
Imports CapaDatos.DsCaja
Imports CapaNegocio
Imports CapaUtil
Imports CapaDatos.zSQL
Imports Newtonsoft.Json
Imports System.Xml.Serialization

Partial Public Class TpvArqueoForm


    Private vValorTipoCli As Object
    Private vEvitarEntrarEditRow As Integer
    Private vEsCreditoCliente As Boolean
    Private vLineaPulsadaMouse As Decimal
    Private vIndicador As Boolean
    ''' <summary>
    ''' Holds an UltraGrid row reference, Nothing until a row is assigned.
    ''' </summary>
    Private voGrid As Infragistics.Win.UltraWinGrid.UltraGridRow

End Class
