Imports System.Drawing.Printing

''' <summary>
''' Helpers the back office's screens share: the program's main form and the direct printing of a
''' text file.
''' </summary>
Public Module FuncionesPublicas

    ''' <summary>
    ''' The back office's main form (its menu, the first form it opens), Nothing before it opens.
    ''' </summary>
    Public ReadOnly Property FormularioPadre As Form
        Get
            Return If(Application.OpenForms.Count > 0, Application.OpenForms(0), Nothing)
        End Get
    End Property

    ''' <summary>
    ''' Prints the lines of a text file on the default printer (or the one Ajustes gives), page after page.
    ''' </summary>
    Public Sub ImprimirDirecto2(ByVal Fichero As String, Optional ByVal Ajustes As PrinterSettings = Nothing)
        Dim Lineas As New Queue(Of String)(IO.File.ReadAllLines(Fichero, System.Text.Encoding.Default))
        Using Documento As New PrintDocument, Letra As New Font("Courier New", 9)
            If Ajustes IsNot Nothing Then Documento.PrinterSettings = Ajustes
            AddHandler Documento.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim y As Single = e.MarginBounds.Top
                    Do While Lineas.Count > 0 AndAlso y + Letra.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                        e.Graphics.DrawString(Lineas.Dequeue(), Letra, Brushes.Black, e.MarginBounds.Left, y)
                        y += Letra.GetHeight(e.Graphics)
                    Loop
                    e.HasMorePages = Lineas.Count > 0
                End Sub
            Documento.Print()
        End Using
    End Sub

End Module
