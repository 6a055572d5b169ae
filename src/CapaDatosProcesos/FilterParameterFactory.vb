' Builds the filter fields that an export screen shows for a given export type. Each case picks
' which ranges apply and in what order. Most fields come from a shared set of ListParameter
' objects that is created fresh on every call. A few fields are built inline only where one case
' needs a different default. Callers therefore get new objects each time and can change the
' defaults without affecting later calls.
Imports LantaZa.WebLink_ComandosEncriptados_InOut

Public Class FilterParameterFactory
    ''' <summary>
    ''' The integer is compared with the ExportacionEnum values and with the literal codes 236, 237
    ''' and 240. Any other value, including 0, matches no case, and the method returns an empty list
    ''' rather than Nothing.
    ''' </summary>
    Public Shared Function BuildFilterParameters(tipoExportacion As Integer) As List(Of ListParameter)
        Dim lista As New List(Of ListParameter)
        ' Defaults are stored as strings in two slots, the start and end of a range. TipoValor
        ' records the type they stand for, here Int64, with the range 1 to 999999.
        Dim numeroInicialFinal As New ListParameter With {.CodigoParametro = EnumListFilter.Numeros, .NombreParametro = Traducs.Traducs.Traduc(21244), .TipoValor = GetType(Int64), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "999999"}
        Dim fechaInicialFinal As New ListParameter With {.CodigoParametro = EnumListFilter.Fechas, .NombreParametro = Traducs.Traducs.Traduc(21239), .TipoValor = GetType(Date)}
        ' Date.Today is local midnight and is converted to UTC before round-trip "o" formatting.
        ' For example, at UTC+2 the text holds 22:00 of the previous day with a Z suffix. Both
        ' ends of the range get the same value.
        fechaInicialFinal.ValorPorDefecto1 = Date.Today.ToUniversalTime.ToString("o")
        fechaInicialFinal.ValorPorDefecto2 = Date.Today.ToUniversalTime.ToString("o")
        ' The upper bound has thirteen digits, which still fits in Int64.
        Dim codigoInicialFinal As New ListParameter With {.CodigoParametro = EnumListFilter.Articulos, .NombreParametro = Traducs.Traducs.Traduc(21247), .TipoValor = GetType(Int64), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "9999999999999"}
        Dim marcaInicialFinal As New ListParameter With {.CodigoParametro = EnumListFilter.Marcas, .NombreParametro = "Marca Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "999"}
        Dim flia As New ListParameter With {.CodigoParametro = EnumListFilter.Familias, .NombreParametro = "Familia Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "999"}
        ' This field is a single menu choice rather than a range, so both slots hold "1", the
        ' first option listed in its label.
        Dim facturados As New ListParameter With {.CodigoParametro = EnumListFilter.EstadoAlbaran, .NombreParametro = "1-Todos / 2-Alb. Facturados / 3-Alb. Pendientes", .TipoValor = GetType(Int32), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "1"}
        ' Series are compared as text. The range runs from a single space to "zzzzzz", and in
        ' ordinal order the space comes before digits and letters.
        Dim serieInicialfinal As New ListParameter With {.CodigoParametro = EnumListFilter.Series, .NombreParametro = "Serie Inicial/Final", .TipoValor = GetType(String), .ValorPorDefecto1 = " ", .ValorPorDefecto2 = "zzzzzz"}
        Dim empleadoInicialFinal As New ListParameter With {.CodigoParametro = EnumListFilter.Empleados, .NombreParametro = "Empleado Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "999999"}
        ' The order of the Add calls is the order of the fields handed back to the caller.
        Select Case tipoExportacion
            Case ExportacionEnum.AlbaranesClientes
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(facturados)
            Case ExportacionEnum.AlbaranesClientesI
                lista.Add(serieInicialfinal)
                lista.Add(numeroInicialFinal)
                lista.Add(fechaInicialFinal)
                lista.Add(facturados)
            Case ExportacionEnum.AlbaranesClientesFechaAlbaran
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(facturados)
            Case ExportacionEnum.AlbaranesGastos
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                ' Province is only needed here, so it is built inline. It defaults to 0 in both
                ' slots.
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.Provincia, .NombreParametro = "Provincia", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "0"})
                lista.Add(facturados)
            Case ExportacionEnum.articulos
                lista.Add(numeroInicialFinal)
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(facturados)
            Case ExportacionEnum.articulosexcel
                lista.Add(serieInicialfinal)
            Case ExportacionEnum.articuloconstocksexcel
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(codigoInicialFinal)
                lista.Add(flia)
                ' SubFamilias is built per case because its upper default differs between cases:
                ' 999 here and 97 under IME.
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.SubFamilias, .NombreParametro = "SubFamilia Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "999"})
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.TiposArticulo, .NombreParametro = "Tipo Artículo Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "999"})
                lista.Add(marcaInicialFinal)
                ' This field is a grouping choice from 1 to 5, given in the label, and it defaults
                ' to 1 in both slots.
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.TipoAgrupacionArticulo, .NombreParametro = "1-Sin Agrupación / 2-Agrupar por Familias / 3-Agrupar por SubFamilias / 4-Agrupar por Tipo de Artículo / 5-Agrupar por Marca", .TipoValor = GetType(Int32), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "1"})
            Case ExportacionEnum.facturasCliente
                lista.Add(numeroInicialFinal)
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.FormaDePago, .NombreParametro = "Forma de Pago", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "1", .ValorPorDefecto2 = "1"})
            Case ExportacionEnum.IME
                ' IME replaces the shared date field with its own, which defaults to yesterday.
                ' That value goes through the same UTC and "o" conversion as the shared date
                ' field.
                Dim fecha As Date = Date.Today.AddDays(-1)
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.Fechas, .NombreParametro = Traducs.Traducs.Traduc(21239), .TipoValor = GetType(Date), .ValorPorDefecto1 = fecha.ToUniversalTime.ToString("o"), .ValorPorDefecto2 = fecha.ToUniversalTime.ToString("o")})
                lista.Add(numeroInicialFinal)
                lista.Add(codigoInicialFinal)
                lista.Add(marcaInicialFinal)
                lista.Add(flia)
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.SubFamilias, .NombreParametro = "SubFamilia Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "97"})
                lista.Add(facturados)
            Case ExportacionEnum.pedidoscliente
                lista.Add(serieInicialfinal)
                lista.Add(numeroInicialFinal)
                lista.Add(fechaInicialFinal)
                lista.Add(facturados)
            Case ExportacionEnum.pedidoscliente03
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(numeroInicialFinal)
                ' This case uses its own article range, starting at 0 instead of the 1 in
                ' codigoInicialFinal.
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.Articulos, .NombreParametro = Traducs.Traducs.Traduc(21247), .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "9999999999999"})
                lista.Add(marcaInicialFinal)
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.SubFamilias, .NombreParametro = "SubFamilia Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "999"})
                lista.Add(facturados)
            Case ExportacionEnum.pedidosClienteConLineas
                lista.Add(serieInicialfinal)
                lista.Add(fechaInicialFinal)
                lista.Add(numeroInicialFinal)
                lista.Add(codigoInicialFinal)
                lista.Add(marcaInicialFinal)
                lista.Add(flia)
                lista.Add(New ListParameter With {.CodigoParametro = EnumListFilter.SubFamilias, .NombreParametro = "SubFamilia Inicial/Final", .TipoValor = GetType(Int64), .ValorPorDefecto1 = "0", .ValorPorDefecto2 = "999"})
                lista.Add(facturados)
            ' The codes 236, 237 and 240 are not ExportacionEnum members. Each of them gets the
            ' same two fields, a date range and an employee range from 1 to 999999.
            Case 236
                lista.Add(fechaInicialFinal)
                lista.Add(empleadoInicialFinal)
            Case 237
                lista.Add(fechaInicialFinal)
                lista.Add(empleadoInicialFinal)
            Case 240
                lista.Add(fechaInicialFinal)
                lista.Add(empleadoInicialFinal)
        End Select
        Return lista
    End Function
End Class

''' <summary>
''' The export lists whose filter fields BuildFilterParameters gives, numbered in the order of its
''' cases; the plain list codes 236, 237 and 240 it also answers are not among them.
''' </summary>
Public Enum ExportacionEnum
    ''' <summary>
    ''' Numbering starts at 1, so 0 is not a member and falls into the empty-list result.
    ''' </summary>
    AlbaranesClientes = 1
    AlbaranesClientesI = 2
    AlbaranesClientesFechaAlbaran = 3
    AlbaranesGastos = 4
    articulos = 5
    articulosexcel = 6
    articuloconstocksexcel = 7
    facturasCliente = 8
    IME = 9
    pedidoscliente = 10
    pedidoscliente03 = 11
    pedidosClienteConLineas = 12
End Enum
