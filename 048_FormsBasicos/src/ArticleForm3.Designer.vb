<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ArticleForm3
    Inherits CapaUtil.zFormBase

End Class
