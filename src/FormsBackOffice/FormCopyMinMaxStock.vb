''' <summary>
''' Declares the form's one private CapaUtil.zClsFoco field, inside nested declaration regions.
''' </summary>
Public Class FormCopyMinMaxStock
#Region " Declaraciones "

#Region " Propiedades "



#End Region

#Region " Variables Privadas "

    Private vlClsFoco As CapaUtil.zClsFoco

#End Region

#End Region

End Class
