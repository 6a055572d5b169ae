Public Module InfoCrystalReports
    ''' <summary>
    ''' Si está instalado el motor de Crystal Reports 11.5 (un programa "Crystal Reports" de
    ''' versión 11.5 en la lista de programas instalados).
    ''' </summary>
    Public Function CrystalReports11_5Instalado() As Boolean
        Return InfoSoftwareInstalado.UltimaVersionInstalada("Crystal Reports", "").StartsWith("11.05")
    End Function
End Module

Public Module InfoCrystalReportsSAP
    ''' <summary>
    ''' Si está instalado el runtime de SAP Crystal Reports 13 para .NET Framework.
    ''' </summary>
    Public Function CrystalReports13_SAPInstalado() As Boolean
        Return InfoSoftwareInstalado.UltimaVersionInstalada("SAP Crystal Reports runtime engine for .NET Framework", "").StartsWith("13.")
    End Function
End Module
