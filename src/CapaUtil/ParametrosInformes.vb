''' <summary>
''' Report and screen parameters of the installation. No file or table holds the second screen's
''' stand-by image position, so it is 0: no position of its own.
''' </summary>
Public Class ParametrosInformes

    Public Shared ReadOnly Instancia As New ParametrosInformes

    Public ReadOnly Property PosicionImagenSegundaPantallaStandBy As Integer

End Class
