''' <summary>
''' Draws a ruler along the control width or height, chosen by Orientacion, with numbered major
''' lines, ten minor ticks per unit and a longer mark at each half. All drawing happens in OnPaint,
''' and changing the orientation repaints only when the value actually differs.
''' </summary>
Public Class Regla
    Public Enum enumOrientacion
        Horizontal = 0
        Vertical = 1
    End Enum

    Public Sub New()
        InitializeComponent()
        SuspendLayout()
        '' This should be done in the constructor of a custom class
        '' derived from a control that needs double-buffering
        '' (remember that http://www.syncfusion.com controls
        '' have built-in double-buffering support)...

        DoubleBuffered = True
        BackColor = Color.Yellow
        ForeColor = Color.Black
        Height = 100

        ResumeLayout()
    End Sub

    Private m_Orientacion As enumOrientacion
    Public Property Orientacion() As enumOrientacion
        Get
            Return m_Orientacion
        End Get
        Set(ByVal value As enumOrientacion)
            If m_Orientacion <> value Then
                m_Orientacion = value
                Refresh()
            End If
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Dim br As New SolidBrush(Me.ForeColor)
        Dim pn As New Pen(br)
        Dim iTexto As Integer = 0
        Dim fSeparacion, fDivisiones As Single
        ' Major lines are 39.38095 px apart. Each unit is split into ten minor steps of about 3.94
        ' px.
        fSeparacion = 39.38095!
        fDivisiones = fSeparacion / 10
        Try
            If Me.Orientacion = enumOrientacion.Horizontal Then
                ' Labels count up from 0. A 400 px wide ruler gets labels 0 to 10, because 10 ×
                ' 39.38 ≈ 393.8 still fits within 400.
                For i As Single = 0 To Width Step fSeparacion
                    '' Linea larga-----                    
                    e.Graphics.DrawLine(pn, i, Height, i, 0)
                    e.Graphics.DrawString(iTexto.ToString, Me.Font, br, i + 1, 1)
                    iTexto += 1
                    '' Parte central
                    For j As Single = 0 To fSeparacion Step fDivisiones
                        ' Minor ticks rise from the bottom edge over a quarter of the height. The
                        ' mark halfway between major lines reaches half the height.
                        e.Graphics.DrawLine(pn, j + i, Height, j + i, CSng(Height * 0.75))
                    Next
                    '' Division control
                    e.Graphics.DrawLine(pn, (fSeparacion / 2) + i, Height, (fSeparacion / 2) + i, CSng(Height / 2))
                Next
            Else
                For i As Single = 0 To Height Step fSeparacion
                    e.Graphics.DrawLine(pn, 0, i, Width, i)
                    e.Graphics.DrawString(iTexto.ToString, Me.Font, br, 1, i + 1)
                    iTexto += 1
                    '' Parte central
                    For j As Single = 0 To fSeparacion Step fDivisiones
                        ' The vertical layout mirrors the horizontal one: minor ticks extend a
                        ' quarter of the width in from the right edge, and half marks reach half
                        ' the width.
                        e.Graphics.DrawLine(pn, Width, j + i, CInt(Width * 0.75), j + i)
                    Next
                    '' Division control
                    e.Graphics.DrawLine(pn, Width, (fSeparacion / 2) + i, CSng(Width / 2), (fSeparacion / 2) + i)
                Next
            End If
        Catch ex As Exception
        Finally
            ' The pen and brush are released in Finally even when drawing throws. Exceptions
            ' raised while drawing are ignored.
            pn.Dispose()
            br.Dispose()
        End Try
    End Sub

End Class
