Imports CapaDatos.DsComandas
Imports CapaUtil

''' <summary>
''' Alta de líneas en Tx
''' </summary>
''' <remarks></remarks>

Public Class OrderScreen
    Inherits Screen

#Region "Declaraciones"


    ''' <summary>
    ''' Manejador de entrada numérica durante el proceso. 
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents _item As SelectableItem

    ''' <summary>
    ''' Tx bloqueo SYNCHRO MESSAGE indicando que se espera respuesta línea (-> ItemAdd)
    ''' Settings de empleado
    ''' </summary>
    ''' <remarks></remarks>
    Private _syncLayout As LayoutInfo

    ''' <summary>
    ''' row_LineaComandas a incluir.
    ''' </summary>
    ''' <remarks></remarks>
    Private _line As Comandas_LineasRow

#End Region

End Class
