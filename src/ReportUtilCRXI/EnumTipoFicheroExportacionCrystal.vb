' Lists the file formats a Crystal Reports document can be exported to, plus a negative value for
' no export.
Imports CapaUtil
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CE = CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports Traducs.IdiomasAplicacion
Public Enum EnumTipoFicheroExportacionCrystal
    ''' <summary>
    ''' Each value is set explicitly, so stored or compared numbers keep their meaning even if
    ''' members are reordered.
    ''' </summary>
    PDF = 0
    Excel = 1
    ExcelSoloDatos = 2
    Word = 3
    Text = 4
    Ninguno = -1 ' printed, not exported (the cash closing's listings)
End Enum
