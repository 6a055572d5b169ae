''' <summary>
''' Clips the form to a window region that zClsGraf.RegionFormRedondeado builds from the form's
''' current size, and turns on anti-aliased painting. The region is rebuilt in the constructor, on
''' load and on every resize, so the outline always matches the form's dimensions.
''' </summary>
Public Class FormBaseVisual
        Public Sub New()

        ' Llamada necesaria para el diseñador.
            InitializeComponent()

            'Estableciendo forma redonda
            Region = zClsGraf.RegionFormRedondeado(Me.Size)

        End Sub

        ' Establecer la región en el load
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            'Estableciendo forma redonda
            Region = zClsGraf.RegionFormRedondeado(Me.Size)
        End Sub


        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            ' Without this, a resized form would keep the region computed for its old size.
            Region = zClsGraf.RegionFormRedondeado(Me.Size)
        End Sub

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            ' This is set before the base call so that any drawing the base does on this Graphics
            ' is anti-aliased.
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            MyBase.OnPaintBackground(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            MyBase.OnPaint(e)
        End Sub


End Class
