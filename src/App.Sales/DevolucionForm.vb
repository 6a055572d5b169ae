Option Explicit On
Option Strict On 'Para obligar a declarar los tipos de las constantes y variables

Partial Public Class DevolucionForm

    ''' <summary>
    ''' Decimal keeps prices and weights exact, with no binary rounding.
    ''' </summary>
    Private precioDevolucion As Decimal
    Private unidadesDevolucion As Decimal
    Private permitirModificarPrecio As Boolean

End Class
