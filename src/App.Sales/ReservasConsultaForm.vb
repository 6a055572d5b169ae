' Declares only the form's state: the _cargando flag, the _valor decimal, a public DataTable and a
' typed ColoresTpvRow.
Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaUtil.ControladorMensajes
Imports CapaRecursos.Mensajes

Public Class ReservasConsultaForm

    Private _cargando As Boolean
    Private _valor As Decimal
    Public _tablaColoresTpv As DataTable
    Public _filaColorTpv As DsColoresTpv.ColoresTpvRow

End Class
