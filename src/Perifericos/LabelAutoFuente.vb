''' <summary>
''' Label whose font tracks its height, rebuilt as a pixel font on every resize, with the previous
''' font disposed.
''' </summary>
Public Class LabelAutoFuente

    Private fuentePropia As Drawing.Font

    Public Sub New()
        MyBase.New
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The size is 78% of the client height, floored, with a minimum of 6. A height of 40 gives 31,
    ''' and a height of 5 gives 6.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        Me.SuspendLayout()
        Dim anterior As Drawing.Font = fuentePropia
        fuentePropia = New Drawing.Font(Me.Font.FontFamily, Math.Max(Math.Floor(Me.ClientSize.Height * 0.78), 6), Me.Font.Style, GraphicsUnit.Pixel)
        Me.Font = fuentePropia
        If anterior IsNot Nothing Then anterior.Dispose()
        Me.ResumeLayout()
    End Sub

End Class
