Imports CapaUtil

''' <summary>
''' Representa un objeto presente en el interface Handy.
''' </summary>
''' <remarks></remarks>
Partial Public Class TerminalSession

#Region "Atributos protegidos"

    ''' <summary>
    ''' Protected, so subclasses log through this same instance.
    ''' </summary>
    Protected _logger As ILog

    Private _thread As System.Threading.Thread

#End Region

End Class
