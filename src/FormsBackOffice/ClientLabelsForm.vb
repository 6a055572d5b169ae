' Extends the ClientLabelsForm partial class with one read-only field of type CapaUtil.zClsFoco.
Partial Class ClientLabelsForm

    Private ReadOnly FocusHelper As CapaUtil.zClsFoco

End Class
