Option Strict On
Option Explicit On
Imports System.Collections.Generic
Imports System.Linq

''' <summary>
''' Ordena  una lista de Resultados de Firma y comprueba(en la medida de lo posible) que la cadena de archivos 
''' creada no sufre solución de continuidad (no hay huecos no autorizados en la cadena) en la lista de archivos creados
'''
''' </summary>
Public Class OrdenarResultadoFirma


    ''' <summary>
    ''' Ordena la lista de resultados de la firma para asegurar que no hay solución de continuidad
    ''' </summary>
    ''' <param name="listaRF"></param>
    ''' <returns></returns>
    Public Shared Function OrdenarPorEncadenado(listaRF As List(Of IResultadoFirmaEntity)) As List(Of IResultadoFirmaEntity)

        ' Works on a copy, so removing picked records leaves the caller's list untouched.
        Dim ListaRFPorOrdenar As List(Of IResultadoFirmaEntity) = ListaRF.ToList
        Dim ListaRFOrdenada As New List(Of IResultadoFirmaEntity)

        ' Each pass moves exactly one record to the output, so the loop runs once per record.
        Do While ListaRFPorOrdenar.Count > 0
            Dim ResultadoFirmaActual As IResultadoFirmaEntity = PrimerResultadoFirmaQueNoTieneDependenciaPorLaDerecha(ListaRFPorOrdenar)

            ' When no record can be picked, the caller's list is returned as it came, not the part
            ' already ordered.
            If ResultadoFirmaActual Is Nothing Then
                ' No puede haber dos facturas que depende de otras dos en cadena 
                ' (A depende de B y B depende de A) ya que no habría sido técnicamente posible
                ' Error de coherencia de la lista comparada con el concepto de solución de continuidad no autorizada
                Return ListaRF
            Else
                ListaRFOrdenada.Add(ResultadoFirmaActual)
                ListaRFPorOrdenar.Remove(ResultadoFirmaActual)
            End If

        Loop


        Return ListaRFOrdenada

    End Function


    ''' <summary>
    ''' Devuelve el primer Resultado de Firma que no tiene ninguna dependencia de otras facturas por la derecha 
    ''' es decir, no tiene facturas que dependan de é "a la derecha" (son anteriores en el tiempo y en la cadena)
    ''' </summary>
    ''' <param name="listaRF">Lista de resultados de firma</param>
    ''' <returns>Primer resultado de firma que no tiene nada a su derecha o "Nothing" si lo no hay</returns>
    Private Shared Function PrimerResultadoFirmaQueNoTieneDependenciaPorLaDerecha(ListaRF As List(Of IResultadoFirmaEntity)) As IResultadoFirmaEntity

        ' Empezamos por el hueco más a la izquierda posible
        Dim posFin = ListaRF.Count - 1
        If posFin = 0 Then Return ListaRF(0)
        Dim i As Integer
        For i = 0 To posFin
            Dim resFirmaAnalizar = ListaRF(i)
            ' The last remaining record has nothing after it, so it is always picked once the scan
            ' reaches it.
            If i = posFin Then Return resFirmaAnalizar 'El elemento i-desimo no tiene vecinos por su izquierda, por tanto no hay dependecia por la derecha

            Dim contador = 0
            For j = 0 To posFin
                If j = i Then Continue For
                contador = contador + 1
                Dim resFirmaVecino = ListaRF(j)
                ' A record is skipped while its predecessor is still in the remaining list. Every
                ' other position is checked, earlier and later ones.
                If A_DependeDe_B(resFirmaAnalizar, resFirmaVecino) Then Exit For 'Existe Dependencia directa
                If j = posFin Then
                    Return resFirmaAnalizar ' Significa que el elemento i no tiene dependencias
                ElseIf contador = 500 Then
                    Return resFirmaAnalizar ' Significa que el elemento i no tiene dependencias
                End If
            Next
        Next

        ' No ha encontrado ningún elemento sin dependencias por la derecha
        Return Nothing

    End Function

    ''' <summary>
    ''' Comprueba si un RF-Alfa no puede ser creado(no su firma sino el documento) hasta que no se cree un RF-Beta ¿depende directamente de Beta?
    ''' </summary>
    ''' <returns></returns>
    Private Shared Function A_DependeDe_B(A As IResultadoFirmaEntity, B As IResultadoFirmaEntity) As Boolean

        ' Both the series and the number of A's predecessor must match B.
        If A.AnteriorSerie = B.Serie AndAlso A.AnteriorNumero = B.Numero Then
            Return True
        End If

        Return False

    End Function

End Class
