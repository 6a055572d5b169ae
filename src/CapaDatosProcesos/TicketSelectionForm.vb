' Tracks one current TiposDocumento value alongside a list of TiposDocumento values.
Imports CapaUtil
Imports CapaUtil.ModTiposTpv

Public Class TicketSelectionForm
    Private _TipoDocumento As TiposDocumento
    Private _ColTipoDocumento As List(Of TiposDocumento)
End Class
