' Warns when the installer's own processes are still running and lets the user decide what to do
' with them. RealizarCheck fills LPPA, which RealizarAccionAsociada then hands to the query event,
' so the check must run first.
Imports BelsaNor
Imports VeldeTia
Public Class CheckProcesosInternos
    Inherits CheckBase
    Private LPPA As List(Of String)

    Public Sub New()
        _Descripcion = "Procesos Internos"
        _Tipo = TipoCheck.AvisoImportante
    End Sub
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
    End Sub
    Public Overrides Sub RealizarCheck()

        LPPA = BelsaNor.InfoProcesos.ListaProcesosPropiosActivos()

        If LPPA.Count > 0 Then
            _PruebaSuperada = False
        Else
            _PruebaSuperada = True
        End If
    End Sub
    Public Overrides Function RealizarAccionAsociada() As Boolean
        ' Defaults to Yes, so if the event handler leaves it unchanged the processes are killed;
        ' Yes and No both pass, and Cancel fails.
        Dim AccionElegida As DialogResult = DialogResult.Yes

        LanzarConsultarSobreProcesosInternos(LPPA, AccionElegida)

        Select Case AccionElegida
            Case DialogResult.Yes
                _PruebaSuperada = True
                VeldeTia.AccionProcesos.EliminarProcesosPropiosActivos()
            Case DialogResult.No
                _PruebaSuperada = True
            Case DialogResult.Cancel
                _PruebaSuperada = False
        End Select

        Return _PruebaSuperada
    End Function
End Class
