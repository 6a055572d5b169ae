''' <summary>
''' Holds only private form-level state: the strings cNomColTar and Descr, plus references to
''' CapaUtil zClsFoco and zFormTeclado.
''' </summary>
Public Class ColumnRatesForm
#Region "Declaraciones Modulares"
    Dim cNomColTar As String, Descr As String
    Dim oFoco As CapaUtil.zClsFoco
    Dim oFormTeclado As CapaUtil.zFormTeclado
#End Region
End Class 'class ColumnRatesForm
