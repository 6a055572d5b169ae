' Keeps one denomination entry per money value, updates their counts from JSON arrays, and copies
' them onto the items of a ClsConjuntoDinero. Every lookup goes through
' BuscarDenominacionPorInteger, which appends a new entry for any value not yet present.
Imports Newtonsoft.Json

Public Class PayDeskDenominationList
    Inherits List(Of PayDeskDenomination)

#Region "'FUNCIONES PUBLICAS'"
    Public Sub InicializaDenominaciones()
        Me.Clear()
        ' The fixed set of fifteen values used to seed the list.
        For Each iDenom In {1, 2, 5, 10, 20, 50, 100, 200, 500, 1000, 2000, 5000, 10000, 20000, 50000}
            Me.Add(New PayDeskDenomination(iDenom))
        Next
    End Sub

    Public Sub InicializaValores()
        For Each Denom In Me
            Denom.Inicializa()
        Next
    End Sub

    Public Sub SincronizarDenominacionValorConJSON(JTR As JsonTextReader)
        Dim Denom As New PayDeskDenomination
        InicializaValores()
        ' After every entry is reset to zero and unusable, each array object is parsed into one
        ' reused scratch instance and its counts are copied onto the entry with the same value;
        ' values missing from the array stay unusable.
        For Each JsonObject In RenverelUtils.JSON_IterarArrayObjetos(JTR)
            Denom.Parse(JsonObject)
            BuscarDenominacionPorInteger(Denom.value).CopiarDatos(Denom)
        Next
    End Sub

    Public Sub SincronizarUsableDesdeListaDisableJSON(JTR As JsonTextReader)
        Dim Denom As New PayDeskDenomination
        ' Each array value is converted to an integer and its entry marked unusable; the other
        ' entries are left as they are.
        For Each JsonValue In RenverelUtils.JSON_IterarArrayValores(JTR)
            Dim iValor As Integer = JsonValue
            BuscarDenominacionPorInteger(iValor).ConvertirNoUsable()
        Next
    End Sub

    Public Sub SincronizarConjuntoDineroConLista(ByVal ConjuntoDinero As ClsConjuntoDinero)
        For Each Dinero In ConjuntoDinero.ListaDinero
            Dim Denom As PayDeskDenomination = BuscarDenominacionPorInteger(Dinero.ValorInteger)
            If Denom.EsUsable Then
                Dinero.Cobrable = True
                Dinero.Pagable = True
                Dinero.TotalUds = Denom.number
                Dinero.TotalAlmacenUds = Denom.usable
                ' The remainder goes to TotalStackerUds, e.g. number 40 and usable 25 give 15;
                ' coins normalized on parse give 0.
                Dinero.TotalStackerUds = Dinero.TotalUds - Dinero.TotalAlmacenUds
            Else
                Dinero.Cobrable = False
                Dinero.Pagable = False
                Dinero.TotalUds = 0
                Dinero.TotalAlmacenUds = 0
                Dinero.TotalStackerUds = 0
            End If
        Next
    End Sub
#End Region

#Region "'FUNCIONES PRIVADAS'"
    ''' <summary>
    ''' Linear search by value; an unknown value is appended as a new unusable entry with count 0,
    ''' so callers never get Nothing.
    ''' </summary>
    Public Function BuscarDenominacionPorInteger(iDenom As Integer) As PayDeskDenomination
        Dim Denom As PayDeskDenomination = Nothing
        For Each Denom In Me
            If Denom.value = iDenom Then
                Return Denom
            End If
        Next
        Denom = New PayDeskDenomination(iDenom)
        Me.Add(Denom)
        Return Denom
    End Function
#End Region

End Class
