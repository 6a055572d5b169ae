Public Partial Class PreviewControlsForm
    Inherits AboutForm

End Class
