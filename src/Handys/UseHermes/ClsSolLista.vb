' Wraps a Hermes List control on top of ClsSolCtrlBase and keeps state for two levels of rows. The
' first level has a DataTable with its line column, current row and dynamic flag, and the second
' level has its own set of these fields. ClickBDP reports a click with its row, item, cell,
' region, gesture and level. RellenaFila and RellenaSubfila let handlers supply the texts for rows
' and subrows.
Imports GALVONIA.WelraNor.Hermes
Imports GALVONIA.WelraNor.Hermes.Data
Imports GALVONIA.WelraNor.Hermes.Forms

Namespace UseHermes
Public Class ClsSolLista
    Inherits ClsSolCtrlBase

    Public Event ClickBDP(ByVal sender As GALVONIA.WelraNor.Hermes.Forms.List, dr As DataRow,
                          LI As GALVONIA.WelraNor.Hermes.Forms.ListItem, ByVal CellIndex As Integer,
                          ByVal Region As Integer, ByVal Gesto As GALVONIA.WelraNor.Hermes.Forms.GestureType, Nivel As Integer)

    ''' <summary>
    ''' The parameters are ByRef, so handlers can set the line number and the three column texts,
    ''' and the raising code sees those values once RaiseEvent returns.
    ''' </summary>
    Public Event RellenaFila(dr As System.Data.DataRow, ByRef nLinea As Decimal, ByRef sCol1 As String, ByRef sCol2 As String, ByRef Col3 As String)
    Public Event RellenaSubfila(dr As System.Data.DataRow, ByRef nLinea As Decimal, ByRef sCol1 As String, ByRef sCol2 As String, ByRef Col3 As String)

    Protected mLista As GALVONIA.WelraNor.Hermes.Forms.List
    Private mLI As GALVONIA.WelraNor.Hermes.Forms.ListItem
    Private mCellIndex As Integer
    Private mRegion As Integer
    Private mGesto As GALVONIA.WelraNor.Hermes.Forms.GestureType
    Private mLineaSeleccionada As System.Data.DataRow
    Private mColumnaLinea As String
    Private mDT As System.Data.DataTable
    Private mDr As System.Data.DataRow
    Private mNivel As Integer
    Private mListaDinamica As Boolean
    Private mFiltro As String
    ''' <summary>
    ''' These are the second-level counterparts of mColumnaLinea, mDT, mDr and mListaDinamica.
    ''' </summary>
    Private mColumnaLinea2 As String
    Private mDT2 As System.Data.DataTable
    Private mDr2 As System.Data.DataRow
    Private mListaDinamica2 As Boolean
    Private mDefCol2 As ClsSolResource.Lista
    Private mRS As ClsSolRecordSet
    Private mColaOP As ClsSolColaOperaciones

    Public Property OcultarGruposVacios As Boolean

End Class
End Namespace
