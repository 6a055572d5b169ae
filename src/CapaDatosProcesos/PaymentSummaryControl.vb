''' <summary>
''' Draws one payment as two text lines: product and description, then units times unit price equals
''' the total. Each property setter stores its value and calls Invalidate so the control repaints
''' with the new text; the Unidades and Precio setters also recompute the total, which OnPaint only
''' reads.
''' </summary>
Public Class PaymentSummaryControl
    Private _totalAmount As Decimal
    Private _paidAmount As Decimal

    Private _producto As String = ""
    Private _descripcion As String = ""
    Private _unidades As Decimal
    Private _precio As Decimal

    ''' <summary>
    ''' The product of the payment shown (first line, with its description).
    ''' </summary>
    Public Property Producto As String
        Get
            Return _producto
        End Get
        Set(value As String)
            ' A Nothing value is stored as an empty string, so the getter never returns Nothing.
            _producto = If(value, "")
            Invalidate()
        End Set
    End Property

    Public Property Descripcion As String
        Get
            Return _descripcion
        End Get
        Set(value As String)
            _descripcion = If(value, "")
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Units and unit price of the payment (second line, with their amount).
    ''' </summary>
    Public Property Unidades As Decimal
        Get
            Return _unidades
        End Get
        Set(value As Decimal)
            _unidades = value
            ' The total is rebuilt from both current factors whichever one changes, so setting
            ' units and price in either order ends with the same total; 3 units at 2.50 give
            ' FPrecioParaTotal(7.50).
            _totalAmount = CapaUtil.zDecimales.FPrecioParaTotal(_unidades * _precio)
            Invalidate()
        End Set
    End Property

    Public Property Precio As Decimal
        Get
            Return _precio
        End Get
        Set(value As Decimal)
            _precio = value
            _totalAmount = CapaUtil.zDecimales.FPrecioParaTotal(_unidades * _precio)
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Environment.NewLine splits the text into its two lines, and WordBreak lets long text
        ' wrap within ClientRectangle; units, price and total each go through their own zDecimales
        ' formatter.
        Dim lineas As String = String.Format("{0} - {1}{2}{3} x {4} = {5}", _producto, _descripcion, Environment.NewLine,
                                             CapaUtil.zDecimales.FUds(_unidades), CapaUtil.zDecimales.bDecPrecio(_precio), CapaUtil.zDecimales.bDecPrecioParaTotal(_totalAmount))
        TextRenderer.DrawText(e.Graphics, lineas, Font, ClientRectangle, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
    End Sub
End Class
