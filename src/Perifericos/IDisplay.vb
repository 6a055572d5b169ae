''' <summary>
''' What the point of sale shows on a customer display, whatever the device. Written from
''' HAL_DisplayBase, which implements it.
''' </summary>
Public Interface IDisplay
    Sub MensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)
    ''' <summary>
    ''' Amounts, units and prices all arrive as strings, so any numeric formatting must happen
    ''' before the call.
    ''' </summary>
    Sub Anulacion(ConceptoArticulo As String, Unidades As String, Precio As String, Importe As String, ImporteNeg As String, Peso As Boolean, Subtotal As String)
    Sub Devolucion(ConceptoArticulo As String, Unidades As String, Precio As String, Importe As String, Peso As Boolean)
    Sub Borrar()
    Sub Total(ByVal ConceptoTotal As String, ByVal Total As String, ByVal Cambio As String)
    Sub Subtotal(ByVal Total As String)
    ''' <summary>
    ''' Invitacion and Regalo travel as separate flags alongside the amounts, so an item's price is
    ''' passed unchanged whether or not either flag is set.
    ''' </summary>
    Sub Articulo(ByVal ConceptoArticulo As String, ByVal Importe As String, Subtotal As String, Invitacion As Boolean, Regalo As Boolean)
    Sub ArticuloPeso(ByVal ConceptoArticulo As String, ByVal Peso As String, ByVal Precio As String, Importe As String, Invitacion As Boolean, Regalo As Boolean)
    Sub EstablecerLiterales(ByVal ConceptoSubtotal As String, ByVal ConceptoCambio As String)
    ''' <summary>
    ''' These unit and currency strings are set apart from each item call, and so must be set before
    ''' the items that use them.
    ''' </summary>
    Sub EstablecerLiteralesUnidades(ByVal CadenaMoneda As String, ByVal CadenaUnidades As String, ByVal CadenaPeso As String)
    Function EsDisplaySegundaPantalla() As Boolean
    Sub VincularLineasComanda(dt As DataTable)
    ''' <summary>
    ''' Read-only, so only the implementation decides whether VincularLineasComanda is needed;
    ''' callers can only query it.
    ''' </summary>
    ReadOnly Property RequiereVinculoLineasComanda As Boolean
End Interface
