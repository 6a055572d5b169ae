#Region " IMPORTS "

Imports CapaUtil

#End Region

Partial Public Class SerialNumberAssignmentForm

#Region "VARIABLES PRIVADAS"

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class receive its events.
    ''' </summary>
    Private WithEvents foco As zClsFoco 'Objeto de la clase Foco que me controla, automaticamente, el foco de los controles
    Private cerrar As Boolean

    Private totcant As Decimal


#End Region

End Class
