Imports CapaDatos.DsBotoneraTPV
Imports CapaUtil.ModTiposTpv

Public Class KeyboardProgramming

    Private _functions As List(Of FuncionesTpv)                          'Lista de funciones encontradas para el proceso de impresión.
    Private _scripts As List(Of Decimal)                                 'Lista de números que indica los scripts encontrados en las líneas procesadas de la botonera.
    ''' <summary>
    ''' Per-slot counterparts of the two lists above, keyed by the private KeySlot enum.
    ''' </summary>
    Private _functionsBySlot As IDictionary(Of KeySlot, List(Of FuncionesTpv))
    Private _scriptsBySlot As IDictionary(Of KeySlot, List(Of Decimal))

    Private _keyLines As BotoneraTPV_TeclasProgramadas_LineasDataTable
    Private _keyboardId As Decimal

    Private _currentSlot As KeySlot

    ''' <summary>
    ''' Sixteen slots numbered 0 to 15; Slot0 is what an unset _currentSlot reads as.
    ''' </summary>
    Private Enum KeySlot
        Slot0 = 0
        Slot1 = 1
        Slot2 = 2
        Slot3 = 3
        Slot4 = 4
        Slot5 = 5
        Slot6 = 6
        Slot7 = 7
        Slot8 = 8
        Slot9 = 9
        Slot10 = 10
        Slot11 = 11
        Slot12 = 12
        Slot13 = 13
        Slot14 = 14
        Slot15 = 15
    End Enum

    ''' <summary>
    ''' The programmed keys of keyboard Codigo. Which functions a keyboard blocks is kept in no
    ''' file, so FuncionesBloqueadas stays empty and every function runs.
    ''' </summary>
    Public Sub New(ByVal Codigo As Decimal, ByVal EnTpv As Boolean)
        _keyboardId = Codigo
        _functions = New List(Of FuncionesTpv)
        _scripts = New List(Of Decimal)
    End Sub

    Public ReadOnly Property FuncionesBloqueadas As New List(Of FuncionesTpv)

End Class
