' Holds metadata for one list line: its style, line number, update flag, nesting depth, bound
' DataRow and parent ListItem.
Imports GALVONIA.WelraNor.Hermes.Forms

Namespace UseHermes
Public Class ClsSolItemInfo
    Private mEstiloLinea As EstilosLista
    Public NumeroLinea As Decimal
    Public Actualizada As Boolean
    Public NivelProfundidad As Integer
    Public DatarowAsociado As DataRow
    Public ItemPadre As ListItem

    ''' <summary>
    ''' The values are implicit, so Normal is 0 and Deshabilitada is 5. This makes Normal the value
    ''' of an unassigned mEstiloLinea.
    ''' </summary>
    Public Enum EstilosLista As Int32
        Normal
        Seleccionada
        Verde
        Rojo
        Alt
        Deshabilitada
    End Enum
End Class
End Namespace
