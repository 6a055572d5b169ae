Partial Class CommentAnnulmentsAbonosForm
    Inherits CapaUtil.zFormBase

End Class
