''' <summary>
''' Declares the ReportViewerForm class, which adds no fields or methods here.
''' </summary>
Public Class ReportViewerForm

End Class
