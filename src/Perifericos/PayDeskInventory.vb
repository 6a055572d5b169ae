' Reads a pay desk inventory from a JSON object into a denomination list and derives three totals
' from it. Parse clears the currency and the denomination values, fills them from the recognised
' members, and then recomputes the totals. The read-only totals therefore reflect only the most
' recent parse.
Imports Newtonsoft.Json

Public Class PayDeskInventory
    Private currency As Integer
    Private denominations As New PayDeskDenominationList

    Public Sub New()
        Me.denominations.InicializaDenominaciones()
        Me.InicializVariablesParse()
    End Sub

    Public Sub New(ByVal JTR As JsonTextReader)
        Me.Parse(JTR)
    End Sub

    Private _TotalDinero As Integer
    Public ReadOnly Property TotalDinero As Integer
        Get
            Return Me._TotalDinero
        End Get
    End Property

    Private _TotalAlmacen As Integer
    Public ReadOnly Property TotalAlmacen As Integer
        Get
            Return Me._TotalAlmacen
        End Get
    End Property

    Private _TotalStacker As Integer
    Public ReadOnly Property TotalStacker As Integer
        Get
            Return Me._TotalStacker
        End Get
    End Property


    Public Sub Parse(ByVal JTR As JsonTextReader)

        Me.InicializVariablesParse()

        ' Members other than currency and denominations fall through the Select without effect.
        For Each miembro As String In RenverelUtils.JSON_IterarMiembros(JTR, False)
            Select Case miembro
                Case "currency"
                    Me.currency = RenverelUtils.JSON_GetValueInteger(JTR)
                Case "denominations"
                    Me.denominations.SincronizarDenominacionValorConJSON(JTR)
            End Select
        Next

        ' Totals are recomputed only after all members are read, so they stay at their previous
        ' values until a parse finishes.
        Me.InventarioTotaliza()
    End Sub

    ''' <summary>
    ''' Delegates to the denomination list; the totals are not recomputed here.
    ''' </summary>
    Public Sub ConjuntoDineroSincronizar(ByVal ConjuntoDinero As ClsConjuntoDinero)
        Me.denominations.SincronizarConjuntoDineroConLista(ConjuntoDinero)
    End Sub

    Private Sub InicializVariablesParse()
        Me.currency = 0
        Me.denominations.InicializaValores()
    End Sub

    Private Sub InventarioTotaliza()

        Me._TotalDinero = 0
        Me._TotalAlmacen = 0
        Me._TotalStacker = 0

        'Añade las denominaciones de billetes
        For Each Denominacion As PayDeskDenomination In Me.denominations
            ' Only denominations whose EsUsable is true contribute. With value 500, number 4 and
            ' usable 3, TotalDinero gains 2000 and TotalAlmacen gains 1500, which leaves 500 for
            ' TotalStacker.
            If Denominacion.EsUsable Then
                Me._TotalDinero += Denominacion.value * Denominacion.number
                Me._TotalAlmacen += Denominacion.value * Denominacion.usable
            End If
        Next

        ' The stacker share is the amount counted in number but not in usable.
        Me._TotalStacker = Me._TotalDinero - Me._TotalAlmacen
    End Sub



End Class
