''' <summary>
''' Declares a public class that adds no members, fields or behavior here.
''' </summary>
Public Class TerminalSyncSettingsForm

End Class
