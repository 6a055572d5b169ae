''' <summary>
''' Where a customer phone number belongs, as CapaNegocio.Clientes.ComprobarTelefono finds it: with its own
''' international prefix (+ or 00) or local to the terminal's country.
''' </summary>
Public Enum OrigenDatos
    Local
    Internacional
End Enum

Namespace CapaNegocio

    ''' <summary>
    ''' Customer checks of the sales screens.
    ''' </summary>
    Public Class Clientes

        ''' <summary>
        ''' The phone reduced to its digits (spaces, dots, dashes and brackets go). A leading + or 00 makes
        ''' it Internacional and it comes back as "+" and the digits after the prefix; else it is Local.
        ''' Text with no digits comes back empty.
        ''' </summary>
        Public Shared Function ComprobarTelefono(ByVal telefono As String, ByRef origen As OrigenDatos) As String
            Dim digitos = New String(telefono.Where(AddressOf Char.IsDigit).ToArray())
            Dim internacional = telefono.TrimStart().StartsWith("+") OrElse digitos.StartsWith("00")

            If digitos.StartsWith("00") Then digitos = digitos.Substring(2)
            origen = If(internacional, OrigenDatos.Internacional, OrigenDatos.Local)

            Return If(internacional AndAlso digitos <> "", "+" & digitos, digitos)
        End Function

    End Class

End Namespace
