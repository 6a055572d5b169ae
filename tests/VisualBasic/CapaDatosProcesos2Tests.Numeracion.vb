Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' CapaDatosProcesos: the daily cash summary of a terminal that has no record of its own.
Partial Public Class CapaDatosProcesos2Tests

    ''' <summary>
    ''' A saved document of a terminal's day: one base of 10 at 10% VAT (a delivery note blocked for
    ''' invoicing carries its hotel room or web order).
    ''' </summary>
    Private Shared Sub DocumentoNumerado(Ta As zTableAdapter, Serie As String, Caja As Decimal, Numero As Decimal, Tipo As Decimal, Fecha As Date, Optional Bloqueado As Boolean = False, Optional Habitacion As String = "", Optional Weblink As Integer = 0)
        Dim Dia = Fecha.ToString("yyyy-MM-dd HH:mm:ss.fff")
        Ejecutar(Ta, "INSERT INTO Documentos_Cabecera (Serie, Numero, Tipo, Terminal, Fecha, Fecha_Sistema, Turno, Numero_Documento, Nombre_Cliente, CIF_Cliente, FacturacionBloqueada, Facturado," &
                 " IVA1, IVA2, IVA3, IVA4, IVA5, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5," &
                 " Total_Documento, Propina, Mesa, Num_Impresiones, Comensales, Fecha_Fra_Rectificada, Fra_Rectificada, Num_Habitacion_Hotel, Comanda_Weblink)" &
                 $" VALUES ('{Serie}', {Numero}, {Tipo}, {Caja}, '{Dia}', '{Dia}', 1, '{Serie}-{Numero}', '', '', '{Bloqueado}', 1," &
                 $" 10, 0, 0, 0, 0, 10, 0, 0, 0, 0, 1, 0, 0, 0, 0, 11, 0, 0, 0, 0, '{Dia}', '', '{Habitacion}', {Weblink})")
    End Sub

    <Fact>
    Public Sub ElResumenDiarioSumaLosDocumentosDeUnTerminalSinFicha()
        Dim Ta = Conectar()
        Dim Fecha = #4/15/2026#
        ' A ticket of terminal 76, a till that has no record in Terminales.
        Ejecutar(Ta, "DELETE FROM Terminales WHERE Codigo = 76", "DELETE FROM Documentos_Cabecera WHERE Serie = 'N76'", "DELETE FROM Caja_Lineas WHERE Terminal = 76", "DELETE FROM Caja_SubLineas WHERE Terminal = 76")
        DocumentoNumerado(Ta, "N76", 76D, 1D, 1D, Fecha)

        Using Listado As New SalesReports3.CashLinesReport
            For Each p In {("OpcionListar", CObj("T")), ("Turno", "T"), ("TerminalInicial", 76D), ("TerminalFinal", 76D), ("FechaInicial", Fecha), ("FechaFinal", Fecha), ("HayQueNumerarDos", False)}
                Listado.AsignarParametro(p.Item1, p.Item2)
            Next
            Dim Log As String = ConAvisos(Sub() Listado.ImprimirSinVisualizar())
            Assert.True(Log = "", Log)

            ' One ticket of type 1 for 11, with an empty terminal description.
            Dim Fila = Listado.DatosListado(0).Datos.Select().Single()
            Assert.Equal({"1", "11", "1", ""}, {CStr(Fila("NumericoInt1")), CDec(Fila("Numerico1")).ToString("0"), CDec(Fila("Numerico2")).ToString("0"), CStr(Fila("Cadena3"))})
        End Using
    End Sub

End Class
