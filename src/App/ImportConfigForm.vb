Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil.Utilidades
Imports CapaUtil.zUtilsMarcObligTablas
Imports Infragistics

''' <summary>
''' All editors bind through ConfigBindingSource to the DTGalnetor2 table of DsImportaciones.
''' </summary>
Public Class ImportConfigForm

#Region "Override Funciones Base"



    Protected Overrides ReadOnly Property fcEnumPermisosFormulario As CapaDatos.dllConstantes.Permisos
        Get
            Return CapaDatos.dllConstantes.Permisos.Permiso_Configuracio_Diari
        End Get
    End Property

#End Region
End Class
