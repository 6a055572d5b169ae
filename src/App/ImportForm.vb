Partial Class ImportForm

End Class
