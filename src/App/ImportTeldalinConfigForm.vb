Partial Class ImportTeldalinConfigForm

End Class
