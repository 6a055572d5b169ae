Partial Class ThreeButtonForm

End Class
