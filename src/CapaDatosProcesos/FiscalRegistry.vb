Imports CapaDatos
Imports CapaUtil
Imports Traducs.Traducs
Imports vb = Microsoft.VisualBasic

Partial Public Class FiscalRegistry
    Inherits zMantenimiento

#Region "Declaraciones"
    Public RowSerie As DsSeriesTpv.SeriesTpvRow

    ''' <summary>
    ''' Set by the screen when it opens the series as a new record.
    ''' </summary>
    Public MasterNuevo As Boolean

    ''' <summary>
    ''' The tax-included flag and document type as read, to tell a change from the stored value.
    ''' </summary>
    Private IvaIncluidoInicial As Boolean
    Private TipoDocumentoInicial As Integer

    ''' <summary>
    ''' ConIvasPGC links the series' accounting tax rows (Lin(1)).
    ''' </summary>
    Public Sub New(ByVal ConIvasPGC As Boolean)
        MyBase.New(0)

        Dim Ds As New DsSeriesTpv
        EnlaceCabecera(Ds.SeriesTpv)
        If ConIvasPGC Then EnlaceLineas(1, Ds.SeriesTpv_IvasPGC)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        RowSerie = DirectCast(dr, DsSeriesTpv.SeriesTpvRow)
    End Sub

    Protected Overrides Sub DespuesLeerDisco()
        IvaIncluidoInicial = RowSerie.Iva_Incluido
        TipoDocumentoInicial = Convert.ToInt32(RowSerie.Tipo_Documento)
    End Sub
#End Region

    ''' <summary>
    ''' The numeric values are compared against Convert.ToInt32 of Tipo_Documento, so they must stay
    ''' equal to the stored document type codes.
    ''' </summary>
    Public Enum DocumentKind

        LIQ = 0
        TIC = 1
        ALB = 2
        FAC = 3
        PRO = 4
        PED = 5
        SUS = 6
        ABON = 7
        DEVO = 8
        ''' <summary>
        ''' Delivery notes passed on to another management program.
        ''' </summary>
        AlbaranExterno = 9

    End Enum

    ''' <summary>
    ''' The row of Serie as stored, Nothing when the series does not exist.
    ''' </summary>
    Public Shared Function LeerSerieFiltrada(ByVal Serie As String) As DsSeriesTpv.SeriesTpvRow
        Dim Series As New FiscalRegistry(False)
        If Not Series.Leer(Serie) Then Return Nothing
        Return Series.RowSerie
    End Function

    ''' <summary>
    ''' The document type of Serie (LIQ when the series does not exist).
    ''' </summary>
    Public Shared Function ObtenerTipoDocumentoSerie(ByVal Serie As String) As DocumentKind
        Dim Fila As DsSeriesTpv.SeriesTpvRow = LeerSerieFiltrada(Serie)
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_Documento") Then Return DocumentKind.LIQ
        Return CType(Convert.ToInt32(Fila.Tipo_Documento), DocumentKind)
    End Function

    ''' <summary>
    ''' The description of Serie, "" when it does not exist.
    ''' </summary>
    Public Shared Function DescripcionSerie(ByVal Serie As String) As String
        Dim Fila As DsSeriesTpv.SeriesTpvRow = LeerSerieFiltrada(Serie)
        If Fila Is Nothing OrElse Fila.IsNull("Descripcion") Then Return ""
        Return Fila.Descripcion.Trim()
    End Function

    ''' <summary>
    ''' The short description of Serie, "" when it does not exist.
    ''' </summary>
    Public Shared Function GetAliasSerie(ByVal Serie As String) As String
        Dim Fila As DsSeriesTpv.SeriesTpvRow = LeerSerieFiltrada(Serie)
        If Fila Is Nothing OrElse Fila.IsNull("Descripcion_Abreviada") Then Return ""
        Return Fila.Descripcion_Abreviada.Trim()
    End Function

    ''' <summary>
    ''' The highest number a document of Serie can take (Agrupados: a grouped ticket): the numbers
    ''' are stored with eight digits.
    ''' </summary>
    Public Shared Function ObtenerNumeroMaximo(ByVal Serie As String, ByVal Agrupados As Boolean) As Decimal
        Return 99999999D
    End Function

    ''' <summary>
    ''' Records Numero as the last number used in Serie (its document counter, or the grouped
    ''' tickets counter when Documentos is False). The counter never goes back. False,
    ''' with Mensaje, when the series does not exist or cannot be saved.
    ''' </summary>
    Public Shared Function ActualizarUltimoNumero(ByVal Serie As String, ByVal Numero As Decimal, ByRef Mensaje As String, ByVal Documentos As Boolean) As Boolean
        Dim Series As New FiscalRegistry(False)
        If Not Series.Leer(Serie) Then
            Mensaje = String.Format(Traduc(21869) & " ({0})", Serie)
            Return False
        End If
        If Documentos Then
            If Series.RowSerie.IsNull("Contador_Documentos") OrElse Series.RowSerie.Contador_Documentos < Numero Then Series.RowSerie.Contador_Documentos = Numero
        Else
            If Series.RowSerie.IsNull("Contador_TicketsAgrupados") OrElse Series.RowSerie.Contador_TicketsAgrupados < Numero Then Series.RowSerie.Contador_TicketsAgrupados = Numero
        End If
        If Not Series.Grabar() Then
            Mensaje = Series.RapportErroresMantenimiento()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Series codes beginning with # are kept for the demo series of the terminal.
    ''' </summary>
    Private Shared Function Serie_Incorrecta(ByVal Serie As String) As Boolean
        Return Serie.Trim().StartsWith("#")
    End Function

    ''' <summary>
    ''' True when a terminal uses Serie for its delivery notes.
    ''' </summary>
    Private Shared Function Serie_Albaranes(ByVal Serie As String) As Boolean
        Dim Ta As New zTableAdapter
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM TerminalesSeries WHERE Serie = @Serie AND TipoMovimiento = @Tipo",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie),
                                                                                                          New SqlClient.SqlParameter("@Tipo", CInt(ModTiposTpv.TipoSerieEnTerminal.Albaranes))})
        Return Valor IsNot Nothing AndAlso Not IsDBNull(Valor) AndAlso CInt(Valor) > 0
    End Function

    ''' <summary>
    ''' Checks the edited header column first. Then, for every column, it runs the design checks
    ''' below, which tie each document type to the print designs it may use. The first part reports
    ''' through MsgError; the design checks report through ActivaError.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef rowEnCurso As DataRow, ByRef NuevoValor As Object, ByRef MsgError As String)
        Select Case Columna.ColumnName
            Case "Serie"
                ' The series code itself is validated only on a new record with no data yet. The
                ' Serie_Incorrecta test below applies in every case.
                If MasterNuevo AndAlso Not HayDatos() Then
                    MsgError = BuildInfo2.ValidarCodigo(RowSerie.Serie, True)
                    If MsgError.Length > 0 Then Return

                End If

                If Serie_Incorrecta(RowSerie.Serie) Then
                    MsgError = Traduc(21869)
                    Return

                End If

            Case "VendedorNIF"
                ' Ponemos en blanco las cadenas nulas.
                RowSerie.VendedorNIF = AppSettings.CadenaNoNula(RowSerie.VendedorNIF)

            Case "Iva_Incluido"
                ' A change of the tax-included flag away from its initial value is refused for
                ' series that Serie_Albaranes detects as delivery-note series.
                If RowSerie.Iva_Incluido <> IvaIncluidoInicial Then

                    If Serie_Albaranes(RowSerie.Serie) Then
                        MsgError = String.Format(Traduc(8780), AppState.GeneralParams.Nombre_Impuesto_Corto)

                    End If

                End If
            Case "Tipo_Documento"

                ' Cuando cambien el tipo de documento podrían estar cambiando el tipo series.
                If Convert.ToInt32(RowSerie.Tipo_Documento) <> TipoDocumentoInicial Then

                    If Serie_Albaranes(RowSerie.Serie) Then
                        ' Cuando hay cambio de tipo de documento en series detectadas de tipo albaranes,
                        ' no está permitido.
                        MsgError = Traduc(21870)
                    Else
                        ' Si el tipo de documento es ticket o factura, nos cargamos los datos de
                        ' clientes generales.
                        If Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.TIC OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.FAC Then

                            RowSerie.Cta_Clientes = ""
                            RowSerie.Separado_Agrupado = 0
                            RowSerie.Cta_Propinas = ""
                            RowSerie.CtaClienteGeneral_Propia = 0
                            RowSerie.RupturaCliente = False
                            RowSerie.AgruparCantidad = 0
                        End If

                        ' En el resto de tipos de documento nos cargamos también
                        ' las cuentas de ventas.
                        If Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.ALB OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.PRO OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.PED OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.SUS OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.ABON OrElse
                            Convert.ToInt32(RowSerie.Tipo_Documento) = DocumentKind.DEVO Then

                            ' This list repeats the six fields cleared for TIC and FAC and adds
                            ' the sales account fields. LIQ is in neither list, so a change to LIQ
                            ' keeps all of them.
                            RowSerie.Cta_Clientes = ""
                            RowSerie.Separado_Agrupado = 0
                            RowSerie.Cta_Propinas = ""
                            RowSerie.CtaClienteGeneral_Propia = 0
                            RowSerie.RupturaCliente = False
                            RowSerie.AgruparCantidad = 0
                            RowSerie.Cta_Ventas = ""
                            RowSerie.SerieContaplus = ""
                            RowSerie.AplicarCtaPorArticulo = False
                        End If

                    End If
                End If

            Case "Tipo_Iva"
                If Not New TaxCalculator().Leer(RowSerie.Tipo_Iva) Then
                    MsgError = String.Format(Traduc(6477), AppState.GeneralParams.Nombre_Impuesto_Corto)
                End If

        End Select

        ' Each check below is gated by PuedoValidar with its own message and the pair of columns
        ' it relates. It runs whatever column was edited. Design names are trimmed and their
        ' prefix is compared case-insensitively.
        Dim tipoDoc As DocumentKind
        Dim disenoDoc As String

        If PuedoValidar(rowEnCurso, Columna, Traduc(21871), "Tipo_Documento", "Diseno_Albaranes") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Albaranes.Trim

            Select Case tipoDoc

                ' These types need a delivery-note design. TIC, FAC, LIQ and SUS have no such
                ' requirement here.
                Case DocumentKind.ALB, DocumentKind.PRO, DocumentKind.PED, DocumentKind.ABON, DocumentKind.DEVO
                    If disenoDoc.Length = 0 Then
                        ActivaError("")

                    End If
            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21872), "Tipo_Documento", "Diseno_Facturas") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas.Trim

            Select Case tipoDoc

                ' LIQ needs an invoice design that starts with neither FRA nor FRE.
                Case DocumentKind.LIQ
                    If disenoDoc.Length = 0 Then
                        ActivaError("")

                    ElseIf vb.Left(disenoDoc, 3).ToUpper = "FRA" OrElse
                            vb.Left(disenoDoc, 3).ToUpper = "FRE" Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21873), "Tipo_Documento", "Diseno_Facturas_Opcional") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas_Opcional.Trim

            Select Case tipoDoc

                ' The optional design may stay empty for LIQ, but if set it follows the same
                ' prefix rule.
                Case DocumentKind.LIQ
                    If disenoDoc.Length > 0 AndAlso
                        (vb.Left(disenoDoc, 3).ToUpper = "FRA" OrElse
                            vb.Left(disenoDoc, 3).ToUpper = "FRE") Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21874), "Tipo_Documento", "Diseno_Facturas") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas.Trim

            Select Case tipoDoc

                ' Tickets need a design starting with FRE; the optional one may be empty.
                Case DocumentKind.TIC
                    If disenoDoc.Length = 0 Then
                        ActivaError("")

                    ElseIf vb.Left(disenoDoc, 3).ToUpper <> "FRE" Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21875), "Tipo_Documento", "Diseno_Facturas_Opcional") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas_Opcional.Trim

            Select Case tipoDoc

                Case DocumentKind.TIC
                    If disenoDoc.Length > 0 AndAlso
                        vb.Left(disenoDoc, 3).ToUpper <> "FRE" Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21876), "Tipo_Documento", "Diseno_Facturas") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas.Trim

            Select Case tipoDoc

                ' Invoices need a design starting with FRA; the optional one may be empty.
                Case DocumentKind.FAC
                    If disenoDoc.Length = 0 Then
                        ActivaError("")

                    ElseIf vb.Left(disenoDoc, 3).ToUpper <> "FRA" Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(21877), "Tipo_Documento", "Diseno_Facturas_Opcional") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas_Opcional.Trim

            Select Case tipoDoc

                Case DocumentKind.FAC
                    If disenoDoc.Length > 0 AndAlso
                        vb.Left(disenoDoc, 3).ToUpper <> "FRA" Then
                        ActivaError("")

                    End If

            End Select

        End If

        If PuedoValidar(rowEnCurso, Columna, Traduc(22433), "Tipo_Documento", "Diseno_Facturas") Then

            tipoDoc = Convert.ToInt32(RowSerie.Tipo_Documento)
            disenoDoc = RowSerie.Diseno_Facturas.Trim
            ' SUS needs a design whose first four characters are FSUS. It has no optional-design
            ' check.
            If tipoDoc = DocumentKind.SUS Then
                If disenoDoc.Length = 0 Then
                    ActivaError("")

                ElseIf vb.Left(disenoDoc, 4).ToUpper <> "FSUS" Then
                    ActivaError("")

                End If
            End If
        End If
    End Sub

End Class
