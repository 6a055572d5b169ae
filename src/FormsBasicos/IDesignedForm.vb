''' <summary>
''' Marks a form whose controls its designer half declares and builds (the article screens).
''' </summary>
Public Interface IDesignedForm
End Interface
