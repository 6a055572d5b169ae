Partial Class BdpWebBrowser

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        ' 
        ' BdpWebBrowser
        ' 
        Me.WebBrowserShortcutsEnabled = False
        Me.ResumeLayout(False)

    End Sub

End Class
