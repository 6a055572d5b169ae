Partial Class FormConfigGir

End Class
