Public Class HAL_PrnMatrix_PrinterStation
    Inherits HAL_PrnMatrix

    Public Sub New(Nombre As String)
        MyBase.New(Nombre)
    End Sub

    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        ' The name must be "PrinterStation Galvonia N." followed by the station number. For
        ' example "PrinterStation Galvonia N.3 Barra" gives 3. CInt throws if the first token
        ' is not numeric.
        Dim params() As String = PrinterName.Replace("PrinterStation Galvonia N.", "").Split(" "c)


        OmanAntenaBase.PsImprimir(CInt(params(0)), szString.StringBuilder.ToString)
        Return 0
    End Function


End Class
