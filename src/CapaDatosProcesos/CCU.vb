' Two maintenance classes built on zMantenimiento: one checks the header fields of a vending
' terminal's settings row, and the other recalculates the amounts and quantities of a purchase
' order line after one of its fields changes. Each constructor binds empty typed tables through
' EnlaceCabecera or EnlaceLineas. The typed-row fields are assigned only inside the EnlaceTipado
' overrides, so the validation and calculation code works on whatever rows those overrides last
' received. Errors come out in two ways: rules spanning several columns go through PuedoValidar
' and ActivaError, and single-column checks write a translated text into mensaje. The order-line
' calculator reads article, agreed-price and coefficient data from the database through
' zTableAdapter with parameterised queries.
Imports System.Net.Mail
Imports CapaUtil
Imports CapaDatos
Imports Traducs
Imports CapaRecursos
Imports ControlFiscal
Imports ControlFiscal.UserInterface
Imports CapaDatosGestion
Imports System.Web.Script.Serialization
Imports System.Data.SqlClient
Imports CapaDatosComunicaciones
Imports System.ComponentModel.DataAnnotations

Partial Public Class HeaderFieldValidator
    Inherits zMantenimiento

    ''' <summary>
    ''' The vending terminal's settings row being edited.
    ''' </summary>
    Public TerminalConfig As DsConfig_Vending.Config_VendingRow

    ''' <summary>
    ''' Builds a fresh, empty Config_Vending table and binds it as the header, so TerminalConfig
    ''' stays Nothing until a row reaches EnlaceTipadoCabecera.
    ''' </summary>
    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New DsConfig_Vending().Config_Vending)
    End Sub

    ''' <summary>
    ''' Keeps a strongly typed reference to the header row so the validation code can read columns
    ''' as properties. The DirectCast throws if the row is not a Config_VendingRow.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        TerminalConfig = DirectCast(dr, DsConfig_Vending.Config_VendingRow)
    End Sub

    ''' <summary>
    ''' Aqui se validaran todos los procesos de valoraciones de campos de cabecera
    ''' </summary>
    ''' <param name="c">Columna que se esta validando del datatable correspondiente</param>
    ''' <param name="r">Fila del registro que se esta validando en la tabla</param>
    ''' <param name="v">Nuevo valor del campo</param>
    ''' <param name="Mensaje">(Salida)Se rellenara con el campo con el mensaje de descripcion del error de valoracion</param>
    ''' <remarks>Parametro llamado automaticamente por el proceso de validaciones del mantenimiento</remarks>
    Protected Overrides Sub ValidarCampoCabecera(ByRef c As DataColumn, ByRef r As DataRow, ByRef v As Object, ByRef mensaje As String)
        ' Rules that involve several columns go through PuedoValidar, which receives the message
        ' and the columns involved; ActivaError runs only when it returns True and the condition
        ' holds. The checks that compare c.ColumnName each match a different name, so at most one
        ' of them sets mensaje per call. This rule stops closing a document by card while no card
        ' payment form (code 0) is set.
        If PuedoValidar(r, c, Traduc(15619), "CerrarDoc_ConTarjeta", "FormaPago_Tarjeta") AndAlso
            TerminalConfig.CerrarDoc_ConTarjeta AndAlso
            TerminalConfig.FormaPago_Tarjeta = 0 Then
            ActivaError()
        End If

        ' Same pairing for prepaid cards: enabling CerrarDoc_TarjetaPrepago requires a nonzero
        ' FormaPago_TarjetaPrepago.
        If PuedoValidar(r, c, Traduc(15619), "CerrarDoc_TarjetaPrepago", "FormaPago_TarjetaPrepago") AndAlso
            TerminalConfig.CerrarDoc_TarjetaPrepago AndAlso
            TerminalConfig.FormaPago_TarjetaPrepago = 0 Then
            ActivaError()
        End If

        ' At least one of the four document-closing modes must stay enabled. Switching off the
        ' last one raises the error.
        If PuedoValidar(r, c, Traduc(15620), "CerrarDoc_ConTarjeta", "CerrarDoc_AlContado", "CerrarDoc_PagoEnBarra", "CerrarDoc_TarjetaPrepago") AndAlso
                        Not TerminalConfig.CerrarDoc_ConTarjeta AndAlso
                        Not TerminalConfig.CerrarDoc_AlContado AndAlso
                        Not TerminalConfig.CerrarDoc_PagoEnBarra AndAlso
                        Not TerminalConfig.CerrarDoc_TarjetaPrepago Then
            ActivaError()
        End If

        ' When card recharging is active, cash or card (or both) must be marked as available for
        ' recharging.
        If PuedoValidar(r, c, Traduc(15620), "AlContado_DisponibleParaRecargaTarjeta", "ConTarjeta_DisponibleParaRecargaTarjeta", "Activar_RecargaTarjetas") AndAlso
                TerminalConfig.Activar_RecargaTarjetas AndAlso
                Not TerminalConfig.AlContado_DisponibleParaRecargaTarjeta AndAlso
                Not TerminalConfig.ConTarjeta_DisponibleParaRecargaTarjeta Then
            ActivaError()
        End If

        ' Price type must lie in 1 to 5 inclusive, so 0 or 6 set the message. The same range is
        ' applied to the Modo2 and Modo3 price types further down.
        If c.ColumnName = "Tipo_Precio" Then
            If TerminalConfig.Tipo_Precio < 1 Or TerminalConfig.Tipo_Precio > 5 Then
                mensaje = Traduc(6330)
            End If
        End If
        If c.ColumnName = "PassWord" Then
            ' IsNumeric is checked first so that CDbl is not reached with non-numeric text.
            If Not IsNumeric(TerminalConfig.PassWord) Then
                ' Checking IsNumeric first decides the message: "abc" gets 6333. "-5" passes
                ' IsNumeric and reaches the sign check instead.
                mensaje = Traduc(6333)
            ElseIf CDbl(TerminalConfig.PassWord) < 0 Then
                mensaje = Traduc(6334)
            Else
                ' A valid password is trimmed and zero-padded to four characters and written back
                ' to the row, for example " 7 " becomes "0007". "12345" is left as five digits,
                ' because PadLeft never shortens.
                TerminalConfig.PassWord = TerminalConfig.PassWord.Trim.PadLeft(4, "0"c)
            End If
        End If

        ' A graphic path may be empty or whitespace. Otherwise it must start with "@". The
        ' emptiness test trims, but StartsWith is applied to the untrimmed value, so " @img" is
        ' rejected. Every Ruta_Grafico column below follows the same rule.
        If c.ColumnName = "Ruta_Grafico" Then
            If TerminalConfig.Ruta_Grafico.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If

        ' A card payment form code of 0 skips this check; the earlier CerrarDoc_ConTarjeta rule
        ' covers the zero case. A nonzero code must be readable through PaymentFormNames.Leer, or
        ' message 4542 is set.
        If c.ColumnName = "FormaPago_Tarjeta" Then
            If TerminalConfig.FormaPago_Tarjeta > 0 Then
                Dim nFP As New PaymentFormNames
                If Not nFP.Leer(TerminalConfig.FormaPago_Tarjeta) Then
                    mensaje = String.Format(Traduc(4542))
                Else
                    ' The payment form read must have Tipo_FP 8; any other type sets message
                    ' 15621.
                    If nFP.Datos.Tipo_FP <> 8 Then
                        mensaje = String.Format(Traduc(15621))
                    End If
                End If
            End If
        End If

        ' For the prepaid payment form, 0 again skips the check and an unreadable code sets
        ' message 4542.
        If c.ColumnName = "FormaPago_TarjetaPrepago" Then
            If TerminalConfig.FormaPago_TarjetaPrepago > 0 Then
                Dim nFP As New PaymentFormNames
                If Not nFP.Leer(TerminalConfig.FormaPago_TarjetaPrepago) Then
                    mensaje = String.Format(Traduc(4542))
                Else
                    ' The prepaid payment form must have Tipo_FP 3, which the code's own message
                    ' ties to prepaid cards.
                    If nFP.Datos.Tipo_FP <> 3 Then
                        mensaje = String.Format("FORMA DE PAGO INCORRECTA. TIENE QUE SER UNA FORMA DE PAGO TARJETAS PREPAGO.")
                    End If
                End If
            End If
        End If

        ' A nonzero single-department code must be found by DepartmentLookup.Leer, or message 7133
        ' is set. Zero is handled by the combined rule that follows.
        If c.ColumnName = "Cod_Departamento_Unico" Then
            If TerminalConfig.Cod_Departamento_Unico > 0 Then
                Dim nDep As New DepartmentLookup(False, False)
                If Not nDep.Leer(TerminalConfig.Cod_Departamento_Unico) Then
                    mensaje = String.Format(Traduc(7133))
                End If
            End If
        End If

        ' Turning on Departamento_Unico requires a nonzero Cod_Departamento_Unico.
        If PuedoValidar(r, c, Traduc(15906), "Departamento_Unico", "Cod_Departamento_Unico") AndAlso
                        TerminalConfig.Departamento_Unico AndAlso
                        TerminalConfig.Cod_Departamento_Unico = 0 Then
            ActivaError()
        End If

        ' Only the seconds component of the time is tested: 1 to 29 seconds are rejected, while 0
        ' and 30 to 59 pass, whatever the minutes. For example, 00:01:10 has Second 10 and is
        ' rejected, and 00:00:45 passes.
        If c.ColumnName = "TiempoParaCancelarComanda" Then
            If TerminalConfig.TiempoParaCancelarComanda.Second > 0 And TerminalConfig.TiempoParaCancelarComanda.Second < 30 Then
                mensaje = Traduc(15625)
            End If
        End If

        If c.ColumnName = "Tipo_Precio_Modo2" Then
            If TerminalConfig.Tipo_Precio_Modo2 < 1 Or TerminalConfig.Tipo_Precio_Modo2 > 5 Then
                mensaje = Traduc(6330)
            End If
        End If
        If c.ColumnName = "Tipo_Precio_Modo3" Then
            If TerminalConfig.Tipo_Precio_Modo3 < 1 Or TerminalConfig.Tipo_Precio_Modo3 > 5 Then
                mensaje = Traduc(6330)
            End If
        End If

        If c.ColumnName = "Ruta_Grafico_Modo2" Then
            If TerminalConfig.Ruta_Grafico_Modo2.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Modo2.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Modo3" Then
            If TerminalConfig.Ruta_Grafico_Modo3.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Modo3.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Anterior_Plus" Then
            If TerminalConfig.Ruta_Grafico_Anterior_Plus.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Anterior_Plus.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Siguiente_Plus" Then
            If TerminalConfig.Ruta_Grafico_Siguiente_Plus.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Siguiente_Plus.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Anterior_Dep" Then
            If TerminalConfig.Ruta_Grafico_Anterior_Dep.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Anterior_Dep.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Siguiente_Dep" Then
            If TerminalConfig.Ruta_Grafico_Siguiente_Dep.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Siguiente_Dep.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Pago_Efectivo" Then
            If TerminalConfig.Ruta_Grafico_Pago_Efectivo.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Pago_Efectivo.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Pago_Tarjeta" Then
            If TerminalConfig.Ruta_Grafico_Pago_Tarjeta.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Pago_Tarjeta.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Pago_Barra" Then
            If TerminalConfig.Ruta_Grafico_Pago_Barra.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Pago_Barra.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If

        If c.ColumnName = "Ruta_Grafico_Scroll_Comanda_Up" Then
            If TerminalConfig.Ruta_Grafico_Scroll_Comanda_Up.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Scroll_Comanda_Up.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Scroll_Comanda_Down" Then
            If TerminalConfig.Ruta_Grafico_Scroll_Comanda_Down.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Scroll_Comanda_Down.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If

        If c.ColumnName = "Ruta_Grafico_Scroll_Packs_Up" Then
            If TerminalConfig.Ruta_Grafico_Scroll_Packs_Up.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Scroll_Packs_Up.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_Scroll_Packs_Down" Then
            If TerminalConfig.Ruta_Grafico_Scroll_Packs_Down.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Scroll_Packs_Down.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If

        If c.ColumnName = "Ruta_Grafico_Pago_TarjetaPrepago" Then
            If TerminalConfig.Ruta_Grafico_Pago_TarjetaPrepago.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_Pago_TarjetaPrepago.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If
        If c.ColumnName = "Ruta_Grafico_RecargaTarjetas" Then
            If TerminalConfig.Ruta_Grafico_RecargaTarjetas.Trim <> "" AndAlso Not TerminalConfig.Ruta_Grafico_RecargaTarjetas.StartsWith("@") Then
                mensaje = Traduc(5813)
            End If
        End If

        ' With mode 2 active, its profile number must be readable through
        ' ProfileLineValidator.Leer. Because of AndAlso, the lookup runs only when PuedoValidar
        ' returns True and Activar_Modo2 is set.
        If PuedoValidar(r, c, "CÓDIGO PERFIL INEXISTENTE.", "Activar_Modo2", "Num_Perfil_Modo2") AndAlso
                TerminalConfig.Activar_Modo2 AndAlso
                Not New ProfileLineValidator(False).Leer(TerminalConfig.Num_Perfil_Modo2) Then
            ActivaError()
        End If

    End Sub

End Class

Partial Public Class LineFieldCalculator
    Inherits zMantenimiento

    ''' <summary>
    ''' The purchase order header and the order line being edited (Lin(1)).
    ''' </summary>
    Public CabeceraPedido As CapaDatos_Stocks.DsPedidos.Pedidos_CabeceraRow
    ''' <summary>
    ''' Typed reference to the row of line table 1, assigned by EnlaceTipadoLineas. Both this field
    ''' and CabeceraPedido must be bound before CalcularCampoLineas runs.
    ''' </summary>
    Public LineaPedido As CapaDatos_Stocks.DsPedidos.Pedidos_LineasRow

    ''' <summary>
    ''' Binds the DsPedidos header table and registers its lines table as line table number 1. The
    ''' number 1 is what EnlaceTipadoLineas and CalcularCampoLineas test for.
    ''' </summary>
    Public Sub New()
        MyBase.New(0)
        Dim Ds As New CapaDatos_Stocks.DsPedidos
        EnlaceCabecera(Ds.Pedidos_Cabecera)
        EnlaceLineas(1, Ds.Pedidos_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CabeceraPedido = DirectCast(dr, CapaDatos_Stocks.DsPedidos.Pedidos_CabeceraRow)
    End Sub

    ''' <summary>
    ''' Only table 1 is typed. Rows of any other table number leave LineaPedido unchanged.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        If nTabla = 1 Then LineaPedido = DirectCast(dr, CapaDatos_Stocks.DsPedidos.Pedidos_LineasRow)
    End Sub

    ''' <summary>
    ''' Recalculates the dependent fields of the current order line after column c changes. All
    ''' inputs are first copied into locals, so each formula reads one snapshot of the row.
    ''' </summary>
    Protected Overrides Sub CalcularCampoLineas(nLin As Integer, ByRef c As DataColumn, ByRef r As DataRow)
        Dim v_Cod_Proveedor As Decimal
        Dim v_Fecha_Pedido As Date
        Dim vIndice As Integer
        Dim n As Decimal = 0
        Dim Total As Decimal

        Dim Uds As Decimal
        Dim Precio As Decimal
        Dim Dto As Decimal
        Dim Uds_Regaladas As Decimal
        Dim Cod_Articulo As Decimal
        Dim Uds_Servidas As Decimal
        Dim Uds_Pendientes As Decimal
        Dim Uds_Servidas_Regalo As Decimal
        Dim Uds_Pendientes_Regalo As Decimal
        Dim Importe_Servido As Decimal
        Dim Importe_Pendiente As Decimal

        If nLin = 1 Then
            ' Each local keeps its default of 0 unless ValoresValidos accepts that column of the
            ' line. Every formula below therefore treats an unaccepted value as zero.
            If ValoresValidos(LineaPedido, "Uds") Then
                Uds = LineaPedido.Uds
            End If
            If ValoresValidos(LineaPedido, "Precio") Then
                Precio = LineaPedido.Precio
            End If
            If ValoresValidos(LineaPedido, "Dto") Then
                Dto = LineaPedido.Dto
            End If
            If ValoresValidos(LineaPedido, "Uds_Regaladas") Then
                Uds_Regaladas = LineaPedido.Uds_Regaladas
            End If
            If ValoresValidos(LineaPedido, "Cod_Articulo") Then
                Cod_Articulo = LineaPedido.Cod_Articulo
            End If
            If ValoresValidos(LineaPedido, "Uds_Servidas") Then
                Uds_Servidas = LineaPedido.Uds_Servidas
            End If
            If ValoresValidos(LineaPedido, "Uds_Pendientes") Then
                Uds_Pendientes = LineaPedido.Uds_Pendientes
            End If
            If ValoresValidos(LineaPedido, "Uds_Servidas_Regalo") Then
                Uds_Servidas_Regalo = LineaPedido.Uds_Servidas_Regalo
            End If
            If ValoresValidos(LineaPedido, "Uds_Pendientes_Regalo") Then
                Uds_Pendientes_Regalo = LineaPedido.Uds_Pendientes_Regalo
            End If
            If ValoresValidos(LineaPedido, "Importe_Servido") Then
                Importe_Servido = LineaPedido.Importe_Servido
            End If
            If ValoresValidos(LineaPedido, "Importe_Pendiente") Then
                Importe_Pendiente = LineaPedido.Importe_Pendiente
            End If
            ' A new article reloads the line's article-derived fields. The recargo percentage is
            ' passed only when the order header has Tiene_RE set, and 0 otherwise. DatosArticulo
            ' runs a query, and PorcentajeRE runs it again.
            If c.ColumnName = "Cod_Articulo" Then
                If CabeceraPedido.Tiene_RE Then
                    Cargar_Linea_Hijos_Articulo(LineaPedido, DatosArticulo, DatosTarifa, PorcentajeRE)
                Else
                    Cargar_Linea_Hijos_Articulo(LineaPedido, DatosArticulo, DatosTarifa, Decimal.Zero)
                End If
            End If
            ' Changing units is the only case that consults the supplier promotion. The supplier
            ' and date come from the header, and the coefficient index comes from the line.
            If c.ColumnName = "Uds" Then
                v_Cod_Proveedor = CabeceraPedido.Cod_Proveedor
                v_Fecha_Pedido = CabeceraPedido.Fecha_Pedido
                vIndice = LineaPedido.Indice_Coeficiente
                ' Whatever Uds_Regaladas holds after this call is what gets stored on the line and
                ' used for the pending gift units.
                Call StockSummaryBuilder.DevolverUds_Regaladas_Promocion(n,
                                                         v_Cod_Proveedor,
                                                         v_Fecha_Pedido,
                                                         Cod_Articulo,
                                                         vIndice,
                                                         Uds,
                                                         Uds_Regaladas)

                ' Worked example: Precio 10, Uds 5 and Dto 20 give 10 × 5 × 0.8 = 40. Each amount
                ' is then passed through zDecimales.FPrecioParaTotal before it is used or stored.
                Total = (Precio * Uds * (1 - Dto / 100))
                Total = zDecimales.FPrecioParaTotal(Total)
                ' Pending quantities are ordered minus served, for both normal and gift units.
                ' With Uds 5 and Uds_Servidas 2, Uds_Pendientes is 3.
                Uds_Pendientes = Uds - Uds_Servidas
                Uds_Pendientes_Regalo = Uds_Regaladas - Uds_Servidas_Regalo
                Importe_Servido = (1 - Dto / 100) * (Uds_Servidas * Precio)
                Importe_Servido = zDecimales.FPrecioParaTotal(Importe_Servido)
                ' Continuing the example, Uds_Servidas 2 gives Importe_Servido 0.8 × 2 × 10 = 16,
                ' and Importe_Pendiente is then 40 − 16 = 24.
                Importe_Pendiente = Total - Importe_Servido
                Importe_Pendiente = zDecimales.FPrecioParaTotal(Importe_Pendiente)
                LineaPedido.Total = Total
                LineaPedido.Uds_Regaladas = Uds_Regaladas
                LineaPedido.Uds_Pendientes = Uds_Pendientes
                LineaPedido.Uds_Pendientes_Regalo = Uds_Pendientes_Regalo
                LineaPedido.Importe_Servido = Importe_Servido
                LineaPedido.Importe_Pendiente = Importe_Pendiente
            End If
            ' A discount or price change recomputes the same three amounts but leaves the unit
            ' counts alone.
            If c.ColumnName = "Dto" Then
                Total = (Precio * Uds * (1 - Dto / 100))
                Total = zDecimales.FPrecioParaTotal(Total)
                Importe_Servido = (1 - Dto / 100) * (Uds_Servidas * Precio)
                Importe_Servido = zDecimales.FPrecioParaTotal(Importe_Servido)
                Importe_Pendiente = Total - Importe_Servido
                Importe_Pendiente = zDecimales.FPrecioParaTotal(Importe_Pendiente)
                LineaPedido.Total = Total
                LineaPedido.Importe_Servido = Importe_Servido
                LineaPedido.Importe_Pendiente = Importe_Pendiente
            End If
            If c.ColumnName = "Precio" Then
                Total = (Precio * Uds * (1 - Dto / 100))
                Total = zDecimales.FPrecioParaTotal(Total)
                Importe_Servido = (1 - Dto / 100) * (Uds_Servidas * Precio)
                Importe_Servido = zDecimales.FPrecioParaTotal(Importe_Servido)
                Importe_Pendiente = Total - Importe_Servido
                Importe_Pendiente = zDecimales.FPrecioParaTotal(Importe_Pendiente)
                LineaPedido.Total = Total
                LineaPedido.Importe_Servido = Importe_Servido
                LineaPedido.Importe_Pendiente = Importe_Pendiente
            End If
            ' Gift units affect only the pending gift count and no amount, because the gift units
            ' play no part in Total.
            If c.ColumnName = "Uds_Regaladas" Then
                Uds_Pendientes_Regalo = Uds_Regaladas - Uds_Servidas_Regalo
                LineaPedido.Uds_Pendientes_Regalo = Uds_Pendientes_Regalo
            End If
            ' Served units change both the pending units and the served and pending amounts. Total
            ' is recomputed from the same inputs and stored again.
            If c.ColumnName = "Uds_Servidas" Then
                Uds_Pendientes = Uds - Uds_Servidas
                Total = (Precio * Uds * (1 - Dto / 100))
                Total = zDecimales.FPrecioParaTotal(Total)
                Importe_Servido = (1 - Dto / 100) * (Uds_Servidas * Precio)
                Importe_Servido = zDecimales.FPrecioParaTotal(Importe_Servido)
                Importe_Pendiente = Total - Importe_Servido
                Importe_Pendiente = zDecimales.FPrecioParaTotal(Importe_Pendiente)
                LineaPedido.Total = Total
                LineaPedido.Importe_Servido = Importe_Servido
                LineaPedido.Importe_Pendiente = Importe_Pendiente
                LineaPedido.Uds_Pendientes = Uds_Pendientes
            End If
            ' Served gift units update the pending gift count. This branch also recomputes and
            ' stores Total and both amounts from the unchanged price, units and discount.
            If c.ColumnName = "Uds_Servidas_Regalo" Then
                Uds_Pendientes_Regalo = Uds_Regaladas - Uds_Servidas_Regalo

                Total = (Precio * Uds * (1 - Dto / 100))
                Total = zDecimales.FPrecioParaTotal(Total)
                Importe_Servido = (1 - Dto / 100) * (Uds_Servidas * Precio)
                Importe_Servido = zDecimales.FPrecioParaTotal(Importe_Servido)
                Importe_Pendiente = Total - Importe_Servido
                Importe_Pendiente = zDecimales.FPrecioParaTotal(Importe_Pendiente)
                LineaPedido.Total = Total
                LineaPedido.Importe_Servido = Importe_Servido
                LineaPedido.Importe_Pendiente = Importe_Pendiente
                LineaPedido.Uds_Pendientes_Regalo = Uds_Pendientes_Regalo
            End If
        End If
    End Sub


    ''' <summary>
    ''' The article of the line being edited (Nothing when it does not exist).
    ''' </summary>
    Private ReadOnly Property DatosArticulo As CapaDatos.DsArticulos.ArticulosRow
        Get
            ' Returns Nothing when no line is bound or the line has no article. Otherwise each
            ' access runs a new query on Articulos by Codigo.
            If LineaPedido Is Nothing OrElse LineaPedido.IsNull("Cod_Articulo") Then Return Nothing
            Dim Tabla As New CapaDatos.DsArticulos.ArticulosDataTable
            Dim Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Articulos", "Codigo = @Codigo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", LineaPedido.Cod_Articulo)}, "", True)
            ' An unknown article code yields Nothing, which makes Cargar_Linea_Hijos_Articulo
            ' return without changing the line.
            If Tabla.Count = 0 Then Return Nothing
            Return Tabla(0)
        End Get
    End Property

    ''' <summary>
    ''' The price agreed with the order's supplier for the article of the line, at the line's
    ''' coefficient and the order's date (Articulos_PreciosPactados); Nothing when there is none.
    ''' </summary>
    Private ReadOnly Property DatosTarifa As DataRow
        Get
            ' Without a line, a header or an article there is no agreed price to look for.
            If LineaPedido Is Nothing OrElse CabeceraPedido Is Nothing OrElse LineaPedido.IsNull("Cod_Articulo") Then Return Nothing
            ' Missing values fall back to defaults: coefficient index 0, today's date, and
            ' supplier 0. The query still runs with those values.
            Dim Indice As Decimal = If(LineaPedido.IsNull("Indice_Coeficiente"), 0D, LineaPedido.Indice_Coeficiente)
            Dim Fecha As Date = If(CabeceraPedido.IsNull("Fecha_Pedido"), Date.Today, CabeceraPedido.Fecha_Pedido)
            Dim Proveedor As Decimal = If(CabeceraPedido.IsNull("Cod_Proveedor"), 0D, CabeceraPedido.Cod_Proveedor)
            Dim Tabla As New DataTable("Articulos_PreciosPactados")
            Dim Ta As New zTableAdapter
            ' Selects Precio and Dto for the article, supplier and coefficient index whose date
            ' range includes the order date, with both ends inclusive.
            Ta.FillConParametros(Tabla, "Precio, Dto", "Articulos_PreciosPactados",
                                 "Codigo = @Articulo AND Codigo_Proveedor = @Proveedor AND Numero = @Indice AND Fecha_Inicial <= @Fecha AND Fecha_Final >= @Fecha",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", LineaPedido.Cod_Articulo),
                                 New SqlClient.SqlParameter("@Proveedor", Proveedor), New SqlClient.SqlParameter("@Indice", Indice),
                                 New SqlClient.SqlParameter("@Fecha", Fecha.Date)}, "Linea", True, True, "")
            ' When several rows match, the first row returned is used. No match means the
            ' article's own price is used later.
            If Tabla.Rows.Count = 0 Then Return Nothing
            Return Tabla.Rows(0)
        End Get
    End Property

    ''' <summary>
    ''' The equivalence surcharge (RE) of the purchase tax of the line's article.
    ''' </summary>
    Private ReadOnly Property PorcentajeRE As Decimal
        Get
            ' Reads the article again through DatosArticulo. An article that is missing or has no
            ' purchase tax code gives a surcharge of 0.
            Dim Articulo As CapaDatos.DsArticulos.ArticulosRow = DatosArticulo
            If Articulo Is Nothing OrElse Articulo.IsNull("Cod_IVA_Compra") Then Return 0D
            Dim Porcentaje, Recargo As Decimal
            ' ObtenerPorcentajes fills both values from the tax code. Only the recargo part is
            ' used here; the tax percentage is discarded.
            TaxCalculator.ObtenerPorcentajes(Articulo.Cod_IVA_Compra, Porcentaje, Recargo)
            Return Recargo
        End Get
    End Property

    ''' <summary>
    ''' Fills the fields of an order line that come from its article: description, purchase tax
    ''' and surcharge (PorcRE, 0 when the order has none), coefficient, and the price and discount
    ''' agreed with the supplier (Tarifa) or else the article's last purchase price.
    ''' </summary>
    Private Sub Cargar_Linea_Hijos_Articulo(ByVal Linea As CapaDatos_Stocks.DsPedidos.Pedidos_LineasRow, ByVal Articulo As CapaDatos.DsArticulos.ArticulosRow,
                                           ByVal Tarifa As DataRow, ByVal PorcRE As Decimal)
        ' Missing line or article leaves the line untouched. This happens when DatosArticulo finds
        ' no row.
        If Linea Is Nothing OrElse Articulo Is Nothing Then Return
        If Not Articulo.IsNull("Descripcion") Then Linea.Descripcion_Articulo = Articulo.Descripcion
        ' A null purchase tax code is treated as code 0 and still passed to ObtenerPorcentajes.
        ' Cod_IVA and Por_IVA come from that lookup, while Por_RE is whatever the caller passed.
        Dim CodigoIva As Decimal = If(Articulo.IsNull("Cod_IVA_Compra"), 0D, Articulo.Cod_IVA_Compra)
        Dim Porcentaje, Recargo As Decimal
        TaxCalculator.ObtenerPorcentajes(CodigoIva, Porcentaje, Recargo)
        Linea.Cod_IVA = CodigoIva
        Linea.Por_IVA = Porcentaje
        Linea.Por_RE = PorcRE

        ' The coefficient defaults to 1. It is replaced only when the index is positive and
        ' Articulos_Coeficientes returns a value that is non-null and nonzero, so a stored 0 never
        ' zeroes the price.
        Dim Indice As Decimal = If(Linea.IsNull("Indice_Coeficiente"), 0D, Linea.Indice_Coeficiente)
        Dim Coeficiente As Decimal = 1
        If Indice > 0 Then
            Dim Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT Coeficiente FROM Articulos_Coeficientes WHERE Codigo = @Codigo AND Numero = @Numero",
                                                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Articulo.Codigo), New SqlClient.SqlParameter("@Numero", Indice)})
            If Valor IsNot Nothing AndAlso Not IsDBNull(Valor) AndAlso CDec(Valor) <> 0 Then Coeficiente = CDec(Valor)
        End If
        Linea.Coeficiente = Coeficiente

        ' An agreed price takes precedence and brings its own discount, with a null Dto counted as
        ' 0. A Tarifa row whose Precio is null is treated as if there were no tariff.
        If Tarifa IsNot Nothing AndAlso Not IsDBNull(Tarifa("Precio")) Then
            Linea.Precio = CDec(Tarifa("Precio"))
            Linea.Dto = If(IsDBNull(Tarifa("Dto")), 0D, CDec(Tarifa("Dto")))
        Else
            ' Without an agreed price, the price is the article's UPC (0 when null) times the
            ' coefficient, and the discount is cleared. For example, UPC 2.50 with coefficient 12
            ' gives Precio 30.00.
            Linea.Precio = If(Articulo.IsNull("UPC"), 0D, Articulo.UPC) * Coeficiente
            Linea.Dto = 0
        End If
    End Sub

End Class
