Imports CapaUtil
Imports CapaDatos.TablasSistema
Imports CapaDatos_Gestion

Public Class PedirPedidosForm

#Region "Constructores y Destructores"

#End Region

#Region "Declaraciones "

    Dim mbPdtCargarFrm As Boolean = False
    ''' <summary>
    ''' Stays Nothing until assigned, since this declaration creates no instance.
    ''' </summary>
    Private clsFoco As CapaUtil.zClsFoco

#End Region

#Region "Propiedades"

#End Region

#Region "Eventos"

#End Region

#Region "Métodos"


#End Region

End Class
