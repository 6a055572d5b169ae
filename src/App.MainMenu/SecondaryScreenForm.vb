' Part of a partial form class, declaring its private presentation-player and display fields.
Imports System.Windows.Forms
Imports CapaUtil

Partial Public Class SecondaryScreenForm
    Private player As SecondScreenManager.PresentationPlayer
    Private displayHal As Perifericos.HAL_DisplaySegundaPantalla

End Class
