Partial Class ZensalixImportForm

End Class
