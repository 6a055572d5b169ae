''' <summary>
''' Maintenance of one premises (table Locales), read by code: what the back office's premises
''' screen (LocalesForm) edits.
''' </summary>
Public Class LocalesMaintenance
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsLocales.LocalesRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsLocales.LocalesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
