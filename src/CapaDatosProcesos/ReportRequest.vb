Imports CapaUtil

''' <summary>
''' The automatic reports configured for the cash closing (Informes_Automaticos): one flag per
''' report in FamiliasAutorizadas, and the newer reports as option flags in NuevosInformes.
''' </summary>
Public Class ReportRequest
    Inherits zMantenimiento

    Public FamiliasAutorizadas As CapaDatos.DsInformesAutomaticos.Informes_AutomaticosRow

    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos.DsInformesAutomaticos
        EnlaceCabecera(Ds.Informes_Automaticos)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        FamiliasAutorizadas = DirectCast(dr, CapaDatos.DsInformesAutomaticos.Informes_AutomaticosRow)
    End Sub

    ''' <summary>
    ''' True when the report Informe is switched on in NuevosInformes.
    ''' </summary>
    Public Function InformeFamiliaAutorizado(ByVal Informe As SyncOptionsD.SyncOptionsDKind) As Boolean
        If FamiliasAutorizadas Is Nothing OrElse FamiliasAutorizadas.IsNull("NuevosInformes") Then Return False
        Dim Opciones As New SyncOptionsD
        Opciones.Label = CStr(FamiliasAutorizadas("NuevosInformes"))
        Return Opciones.IsOptionEnabled(Informe)
    End Function
End Class
