Partial Public Class BulkArticleForm
End Class
