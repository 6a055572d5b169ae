' The results window of the tools (not among the files), written from its callers: it shows
' the text a tool returned (ports, hosts, IPs, events), one entry per line, until closed.
Public Class FormResultados
    Inherits Form

    Private ReadOnly TextoResultados As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .WordWrap = False}

    Public Sub New()
        Me.Text = "Herramientas SQL"
        Me.Size = New Size(600, 400)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Controls.Add(TextoResultados)
    End Sub

    Public Sub mostrar_resultados(resultados As String)
        TextoResultados.Text = resultados
        Me.ShowDialog()
    End Sub

End Class
