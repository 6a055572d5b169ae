' Declares the form's instance state: two CapaUtil helpers declared WithEvents, three read-only
' connection properties and one string field.
Imports CapaUtil

Partial Public Class ConversionDatosForm

#Region "Declaraciones"

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class respond to events from the
    ''' object assigned here.
    ''' </summary>
    Private WithEvents conversor_datos As CapaUtil.zClsConversionDatos
    Private WithEvents cSQL As CapaUtil.zClsHerramientasSQL

    ''' <summary>
    ''' As read-only auto-properties, these can only be assigned in a constructor or an initializer.
    ''' </summary>
    Private ReadOnly Property cConexion_o As zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly Property cConexion_d As zClsAplicacion.ConexBdp.ConexionSQL
    Private ReadOnly Property cConexion_dp As zClsAplicacion.ConexBdp.ConexionSQL

    Dim vNMaquina_d As String

#End Region

End Class
