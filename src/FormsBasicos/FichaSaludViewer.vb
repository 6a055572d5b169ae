' Declares the FichaSaludViewer class's state: a typed lines table, a DataTable, a zClsFoco,
' Decimal codes, a list of Decimal values, a name and two flags.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.zClsFoco
Imports CapaUtil

Public Class FichaSaludViewer

#Region " Variables "

    Dim mDsFichaSalud_Lineas As CapaDatos.DsFichaSalud.FichaSalud_LineasDataTable
    Dim dsPaises As DataTable
    Dim Foco As zClsFoco
    Dim mCodCliente As Decimal
    Dim mListaFichas As List(Of Decimal)
    Dim mNombreCliente As String
    Dim mCodFicha As Decimal
    Dim mVieneDeWeb As Boolean
    Dim mVisualizar As Boolean
    ''' <summary>
    ''' Dim at class level is also private, so this field's access matches the others.
    ''' </summary>
    Private mDtoUsoControl As zClsAcceso_Empleados

#End Region

End Class
