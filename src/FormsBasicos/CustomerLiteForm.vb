Partial Class CustomerLiteForm

End Class
