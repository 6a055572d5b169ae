''' <summary>
''' Form class whose only member is a private CapaUtil.zClsFoco field, Foco.
''' </summary>
Public Class EtiquetasAlmacenForm

  Dim Foco As CapaUtil.zClsFoco

End Class
