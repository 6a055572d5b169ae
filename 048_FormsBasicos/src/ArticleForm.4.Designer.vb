<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ArticleForm
    Inherits CapaUtil.zFormBase

End Class
