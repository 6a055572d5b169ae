''' <summary>
''' Designer controls bind to DsImportaciones table DTZensalix through SettingsBindingSource.
''' </summary>
Public Class ImportConfigForm4

End Class
