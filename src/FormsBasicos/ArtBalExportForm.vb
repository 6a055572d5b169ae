Partial Public Class ArtBalExportForm
End Class
