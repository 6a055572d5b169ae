Imports CapaDatos

''' <summary>
''' Every field binds to DsImportaciones table DTZensalix5 through ImportBindingSource.
''' </summary>
Public Class ImportConfigForm2
    Inherits CapaUtil.zFormBase
End Class
