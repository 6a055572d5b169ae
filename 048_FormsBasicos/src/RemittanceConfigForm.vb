''' <summary>
''' Every editor binds through ConfigBindingSource to a Config_RemesasHos column.
''' </summary>
Public Class RemittanceConfigForm

End Class
