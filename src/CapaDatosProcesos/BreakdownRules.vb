Imports CapaDatos
Imports CapaUtil

''' <summary>
''' The definition of a pack (DefinicionPacks, its articles in DefinicionPacks_Lineas): how many
''' articles each group takes and whether the pack sells at its own price or at the sum of the
''' prices of the articles chosen.
''' </summary>
Public Class BreakdownRules
    Inherits zMantenimiento

    Public Cabecera As DsDefinicionPacks.DefinicionPacksRow

    ''' <summary>
    ''' How a pack is priced (DefinicionPacks.PrecioFijo_SumasPrecio): at its own fixed price, or
    ''' as the sum of the prices of its articles.
    ''' </summary>
    Public Enum BreakdownKind As Integer
        No_Unitario = 0
        PlatadPLUsDePack = 1
    End Enum

    ''' <summary>
    ''' ConLineas links the pack's articles (Lin(1)).
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean)
        MyBase.New(0)

        Dim Ds As New DsDefinicionPacks
        EnlaceCabecera(Ds.DefinicionPacks)
        If ConLineas Then EnlaceLineas(1, Ds.DefinicionPacks_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, DsDefinicionPacks.DefinicionPacksRow)
    End Sub

    ''' <summary>
    ''' How the pack of that code is priced (a fixed price when the pack does not exist).
    ''' </summary>
    Public Shared Function TipoDesglosePack(ByVal Codigo As Decimal) As BreakdownKind
        Dim Pack As New BreakdownRules(False)
        If Codigo <= 0 OrElse Not Pack.Leer(Codigo) OrElse Pack.Cabecera.IsNull("PrecioFijo_SumasPrecio") Then Return BreakdownKind.No_Unitario
        Return If(Pack.Cabecera.PrecioFijo_SumasPrecio = 1, BreakdownKind.PlatadPLUsDePack, BreakdownKind.No_Unitario)
    End Function

End Class
