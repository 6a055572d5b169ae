Option Explicit On 

Public Class zCronometro

    'Tiempos de medición del cronometro (ticks)
    Protected mTini As Long
    Protected mTfin As Long

    'Fija el tiempo actual como incial del medidor
    Public Sub CronoIni()
        ' Resetting mTfin too makes Duracion return 0 until CronoFin runs.
        mTini = Now.Ticks
        mTfin = mTini
    End Sub

    'Actualia el tiempo actual del medidor
    Public Sub CronoFin()
        mTfin = Now.Ticks
    End Sub

    'Devuelve, en milisegundos la duración del contador de tiempo
    Public Function Duracion() As Long
        ' Ticks are 100 ns, so \ 10000 truncates to milliseconds: 25,000 ticks gives 2.
        Return (mTfin - mTini) \ 10000
    End Function

End Class
