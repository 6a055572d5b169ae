Partial Class CoverManagerConfigForm

End Class
