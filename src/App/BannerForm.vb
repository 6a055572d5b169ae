''' <summary>
''' Adds no members or behavior of its own to BannerForm.
''' </summary>
Public Class BannerForm

End Class
