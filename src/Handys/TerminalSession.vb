''' <summary>
''' Representa un objeto presente en el interface Handy.
''' </summary>
''' <remarks></remarks>
Partial Public Class TerminalSession
    Inherits PeripheralDevice

#Region "Atributos público"

    ''' <summary>
    ''' Posición del manejador del handy donde se salió última vez.
    ''' </summary>
    ''' <remarks></remarks>
    Public PrimaryScreen As Screen

    ''' <summary>
    ''' Posición del manejador del handy, esta posición especial indica que no se ha salido o el valor de la posición es obsoleto. 
    ''' </summary>
    ''' <remarks></remarks>
    Public SecondaryScreen As Screen

#End Region

#Region "Atributos privados"

    ''' <summary>
    ''' Objeto de Handy del handy al que pertenece la pasarela.
    ''' </summary>
    ''' <remarks></remarks>
    Private _terminal As OmanTerminal

#End Region

#Region "Propiedades"

    ''' <summary>
    ''' Returns the reference held in _terminal, which is Nothing until _terminal is assigned. The
    ''' field is private, so only TerminalSession can set it.
    ''' </summary>
    Public ReadOnly Property Terminal As OmanTerminal
        Get
            Return _terminal
        End Get
    End Property

#End Region

#Region "Dispositivo"

    Protected Overrides Function DameIdentificadorDispositivo() As Perifericos.IdenticadorDispositivo
        Return New Perifericos.IdenticadorDispositivo(_terminal.DeviceNumber, True)
    End Function

    Protected Overrides Sub PararDispositivo()
        If _terminal IsNot Nothing Then _terminal.Dispose()
    End Sub

    Protected Overrides Sub LiberarRecursosEDT()
        _thread = Nothing
        PrimaryScreen = Nothing
        SecondaryScreen = Nothing
    End Sub

#End Region

End Class
