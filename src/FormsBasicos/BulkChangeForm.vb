''' <summary>
''' Holds only private form-level state: two strings plus references to CapaUtil zClsFoco and
''' zFormTeclado.
''' </summary>
Public Class BulkChangeForm
#Region "Declaraciones Modulares"
    Dim cNomCampo As String, Descr As String
    Dim oFoco As CapaUtil.zClsFoco
    Dim oFormTeclado As CapaUtil.zFormTeclado
#End Region
End Class 'class BulkChangeForm
