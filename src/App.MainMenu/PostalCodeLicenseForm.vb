' Declares the form class, whose only member is a CapaUtil.LogEnLista field.
Imports CapaUtil

Public Class PostalCodeLicenseForm
    Private Zr_log_en_lista As CapaUtil.LogEnLista

End Class
