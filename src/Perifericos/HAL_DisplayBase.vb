' Abstract base for customer displays. It holds the translated, uppercased literals (subtotal,
' change, void, return, gift and the concept in sInvita) and the unit strings that subclasses use
' to compose lines, and it leaves every display action to be overridden. The constructor fills
' these literals and then seeds the subtotal/change concepts and unit strings through
' EstablecerLiterales and EstablecerLiteralesUnidades, which callers may call again to replace
' them. zLeft, zRight and the two CadenaConAlineado functions cut and pad text to a fixed width so
' that two values can share one display line.
Imports Traducs.Traducs

Public MustInherit Class HAL_DisplayBase
    Implements IDisplay

    Protected mConceptoSubtotal As String
    Protected mConceptoCambio As String
    Protected mCadenaMoneda As String
    Protected mCadenaUnidades As String
    Protected mCadenaPeso As String
    ''' <summary>
    ''' Not assigned in this class, so EsDisplaySegundaPantalla returns False unless a subclass sets
    ''' it.
    ''' </summary>
    Protected mEsDisplaySegundaPantalla As Boolean

    Protected sInvita As String 'Concepto de invitación
    Protected sRegalo As String 'Concepto de regalo
    Protected sPeso As String 'Concepto de peso (p.ej: "Peso")
    Protected sPrecio As String 'Concepto de precio (p.ej: "Precio")
    Protected sImporte As String 'Concepto de importe
    ''' <summary>
    ''' Field initializers run before the constructor body, so sSubtotal and sCambio already hold
    ''' their text when New passes them to EstablecerLiterales.
    ''' </summary>
    Protected sSubtotal As String = Traduc(4331).ToUpper
    Protected sCambio As String = Traduc(4423).ToUpper
    Protected sAnulacion As String = Traduc(4429).ToUpper
    Protected sDevolucion As String = Traduc(4430).ToUpper


    Public Sub New()
        sInvita = Traduc(4519).ToUpper
        sRegalo = Traduc(793).ToUpper
        sPeso = Traduc(4522)
        sPrecio = Traduc(1565)
        sImporte = Traduc(1072)

        EstablecerLiterales(sSubtotal, sCambio)
        ' Defaults are currency "Eu", an empty units text and "Kg" for weight, kept until a caller
        ' passes its own strings.
        EstablecerLiteralesUnidades("Eu", "", "Kg")
    End Sub

    Public MustOverride Sub MensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String) Implements IDisplay.MensajeCortesia
    Public MustOverride Sub Anulacion(
                            ConceptoArticulo As String,
                            Unidades As String,
                            Precio As String,
                            Importe As String,
                            ImporteNeg As String,
                            Peso As Boolean,
                            Subtotal As String) Implements IDisplay.Anulacion

    Public MustOverride Sub Devolucion(ConceptoArticulo As String,
                                       Unidades As String,
                                       Precio As String,
                                       Importe As String,
                                       Peso As Boolean
                                       ) Implements IDisplay.Devolucion

    Public MustOverride Sub Borrar() Implements IDisplay.Borrar
    Public MustOverride Sub Total(ByVal ConceptoTotal As String, ByVal Total As String, ByVal Cambio As String) Implements IDisplay.Total
    Public MustOverride Sub Subtotal(ByVal Total As String) Implements IDisplay.Subtotal
    Public MustOverride Sub Articulo(ByVal ConceptoArticulo As String, ByVal Importe As String, Subtotal As String, Invitacion As Boolean, Regalo As Boolean) Implements IDisplay.Articulo
    Public MustOverride Sub ArticuloPeso(ByVal ConceptoArticulo As String, ByVal Peso As String, ByVal Precio As String, Importe As String, Invitacion As Boolean, Regalo As Boolean) Implements IDisplay.ArticuloPeso
    Public Sub EstablecerLiterales(ByVal ConceptoSubtotal As String, ByVal ConceptoCambio As String) Implements IDisplay.EstablecerLiterales
        mConceptoSubtotal = ConceptoSubtotal
        mConceptoCambio = ConceptoCambio
    End Sub
    Public Sub EstablecerLiteralesUnidades(ByVal CadenaMoneda As String, ByVal CadenaUnidades As String, ByVal CadenaPeso As String) Implements IDisplay.EstablecerLiteralesUnidades
        mCadenaMoneda = CadenaMoneda
        mCadenaUnidades = CadenaUnidades
        mCadenaPeso = CadenaPeso
    End Sub
    Public Function EsDisplaySegundaPantalla() As Boolean Implements IDisplay.EsDisplaySegundaPantalla
        Return mEsDisplaySegundaPantalla
    End Function
    ''' <summary>
    ''' Empty by default, so displays that don't bind order lines need not override it.
    ''' </summary>
    Public Overridable Sub VincularLineasComanda(dt As DataTable) Implements IDisplay.VincularLineasComanda

    End Sub

    Public MustOverride ReadOnly Property RequiereVinculoLineasComanda As Boolean Implements IDisplay.RequiereVinculoLineasComanda


    ''' <summary>
    ''' Keeps the leftmost Length characters and pads on the right only when asked. For example,
    ''' zLeft("ABCDE", 3) gives "ABC" and zLeft("AB", 4, True) gives "AB  ".
    ''' </summary>
    Protected Function zLeft(ByVal Cadena As String, ByVal Length As Integer, Optional ByVal PadRight As Boolean = False) As String
        If Cadena.Length = Length Then
            Return Cadena
        Else
            Cadena = Cadena.Substring(0, Math.Min(Cadena.Length, Length))
            If PadRight Then Cadena = Cadena.PadRight(Length)
            Return Cadena
        End If
    End Function

    ''' <summary>
    ''' Keeps the rightmost Length characters, so the end of an amount survives, and pads on the
    ''' left only when asked. For example, zRight("12345", 3) gives "345" and zRight("7", 3, True)
    ''' gives "  7".
    ''' </summary>
    Protected Function zRight(ByVal Cadena As String, ByVal Length As Integer, Optional ByVal PadLeft As Boolean = False) As String
        If Cadena.Length = Length Then
            Return Cadena
        Else
            If Cadena.Length > Length Then Cadena = Cadena.Substring(Cadena.Length - Length, Length)
            If PadLeft Then Cadena = Cadena.PadLeft(Length)
            Return Cadena
        End If
    End Function


    ''' <summary>
    ''' The right value has priority: the left text is cut or padded to fill whatever width remains.
    ''' For example, Izq "SUBTOTAL", Der "12,50" and Longitud 16 make Der " 12,50" (6 characters),
    ''' which leaves 10 for "SUBTOTAL" padded to "SUBTOTAL  ", giving "SUBTOTAL   12,50". If Der
    ''' alone fills the width, only its last Longitud characters are returned and Izq disappears.
    ''' </summary>
    Public Function CadenaConAlineadoDer(Izq As String, Der As String, Longitud As Integer, Optional ByVal ConEspacio As Boolean = True, Optional Trim As Boolean = True) As String
        If Longitud <= 0 Then Return ""
        If Trim Then
            Izq = Izq.TrimEnd
            Der = Der.TrimStart
        End If
        If Izq = "" AndAlso Der = "" Then Return New String(" "c, Longitud)

        If ConEspacio Then Der = " " & Der
        If Der.Length >= Longitud Then
            Return Der.Substring(Der.Length - Longitud)
        Else
            Dim nLongitudIzq As Integer = Longitud - Der.Length
            If Izq.Length > nLongitudIzq Then
                Return Izq.Substring(0, nLongitudIzq) & Der
            Else
                Return Izq.PadRight(nLongitudIzq) & Der
            End If
        End If
    End Function

    ''' <summary>
    ''' The left text has priority, and trimming always applies here. For example, Izq "PESO", Der
    ''' "1,250 Kg" and Longitud 12 make Izq "PESO " (5 characters), which leaves 7, so Der is cut to
    ''' "1,250 K", giving "PESO 1,250 K". If Izq alone fills the width, its last Longitud characters
    ''' are kept.
    ''' </summary>
    Public Function CadenaConAlineadoIzq(Izq As String, Der As String, Longitud As Integer, Optional ByVal ConEspacio As Boolean = True) As String
        If Longitud <= 0 Then Return ""
        Izq = Izq.TrimEnd
        Der = Der.TrimStart
        If Izq = "" AndAlso Der = "" Then Return New String(" "c, Longitud)

        If ConEspacio Then Izq = Izq & " "
        If Izq.Length >= Longitud Then
            Return Izq.Substring(Izq.Length - Longitud)
        Else
            Dim nLongitudDer As Integer = Longitud - Izq.Length
            If Der.Length > nLongitudDer Then
                Return Izq & Der.Substring(0, nLongitudDer)
            Else
                Return Izq & Der.PadRight(nLongitudDer)
            End If
        End If
    End Function

End Class
