''' <summary>
''' Holds one private CapaUtil.zClsFoco instance, created whenever this class is instantiated.
''' </summary>
Public Class InactivarArticulosForm

  Private focusManager As New CapaUtil.zClsFoco


End Class
