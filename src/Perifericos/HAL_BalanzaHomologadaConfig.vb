''' <summary>
''' Holds the settings for a certified scale: the selected model, a flag for the 1 kg weight notice,
''' the link port, and the external scale's COM port, speed, weight ranges, steps and tare.
''' </summary>
Public Class HAL_BalanzaHomologadaConfig
  Public Enum Modelo
    NoSeleccionada = 0
    EpelsaBalanzaPC = 1
    EpelsaExterna = 2
  End Enum
  Public TipoBalanza As HAL_BalanzaHomologadaConfig.Modelo
  Public AvisoPeso1kg As Boolean
  Public PuertoEnlace As String
  Public BalExternaPuertoCOM_Numero As Integer
  Public BalExternaPuertoCOM_Velocidad As Integer
  Public BalExternaPesoMaxRango1 As Integer
  Public BalExternaPesoMaxRango2 As Integer
  Public BalExternaPesoMin As Integer
  Public BalExternaEscalonRango1 As Integer
  Public BalExternaEscalonRango2 As Integer
  Public BalExternaTara As Integer
End Class
