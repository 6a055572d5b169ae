' Partial form class part holding one selected integer value.
Partial Public Class SettingsForm

	Private selectedValue As Integer

End Class
