Public Partial Class GroupCommentsForm


End Class
