Public Class zClsCalculos


    ''' <param name="LP">Lista de precios que se quiere sumar, la precisión son los decimales de precios general</param>
    ''' <param name="V">Valor que se quiere sumar</param>
    ''' <param name="nDecimales">Decimales con los que se calcula el resultado</param>
    Public Shared Function SumarProporcionalmente(LP As [Decimal](), V As [Decimal], Optional ByVal nDecimales As Integer = -1) As [Decimal]()

        Dim result() As [Decimal]
        Dim sumatorio, sumatorioPV As [Decimal]
        Dim i As Integer
        Dim numMayor As Integer
        Dim numMayorV As [Decimal] = [Decimal].MinValue

        If nDecimales < 0 Then
            nDecimales = zDecimales.Precio
        End If

        ReDim result(LP.GetUpperBound(0))

        V = zDecimales.RoundRenverel(V, nDecimales, MidpointRounding.AwayFromZero)

        sumatorio = zDecimales.RoundRenverel(zClsCalculos.Sumatorio(LP), nDecimales, MidpointRounding.AwayFromZero)

        sumatorioPV = zDecimales.RoundRenverel(sumatorio + V, nDecimales, MidpointRounding.AwayFromZero)
        Dim sumatorioP As [Decimal]

        For i = 0 To LP.GetUpperBound(0)

            If LP(i) > numMayorV Then
                numMayorV = LP(i)
                numMayor = i
            End If

            'Calcula la proporcion de cada valor
            Dim prop As [Decimal]

            If sumatorio <> 0 Then
                prop = LP(i) / sumatorio
            Else
                prop = 0
            End If

            'Sumale su parte proporcional
            result(i) = LP(i) + (V * prop)
            result(i) = zDecimales.RoundRenverel(result(i), nDecimales, MidpointRounding.AwayFromZero)

            sumatorioP += result(i)

        Next

        If sumatorioP <> sumatorioPV AndAlso result.Length > 0 Then

            'Corrige el ultimo decimal
            Dim Error_ As [Decimal] = sumatorioP - sumatorioPV
            result(numMayor) -= Error_

            result(numMayor) = zDecimales.RoundRenverel(result(numMayor), nDecimales, MidpointRounding.AwayFromZero)

        End If

        Return result

    End Function

    'Devuelve la suma de todos los elemenos de un array
    Public Shared Function Sumatorio(LP As [Decimal]()) As [Decimal]

        Dim i As Integer, sumTotal As [Decimal]

        For i = 0 To LP.GetUpperBound(0)

            sumTotal += LP(i)

        Next

        Return sumTotal

    End Function


End Class
