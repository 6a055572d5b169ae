' Holds a belt printer, its current print job and a lock object for that job, plus font and image
' tags that start with the ESC character (27).
Imports GALVONIA.WelraNor.Hermes.Bluetooth


Public Class BeltPrinterWriter
  Private _beltPrinterJob As IBeltPrinterJob
  Private ReadOnly _lockPrinterJob As Object

  Private Const FontTag As String = ChrW(27) & "Font("
  Private Const ImageTag As String = ChrW(27) & "Image("
  Private ReadOnly _beltPrinter As IBeltPrinter
End Class
