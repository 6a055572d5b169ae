Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' The accounting configuration of a terminal (Config_PGC: department and project of its
''' entries), read by terminal; Lin(1) its payment forms' accounts, Lin(2) its cash concepts'
''' accounts. The shared functions look one account row up, and tell whether a period was
''' already exported (the marks of Control_PGC).
''' </summary>
Public Class JournalEntryMaintenance
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsConfigPGC.Config_PGCRow

    Public Sub New(ByVal ConFormasPago As Boolean, ByVal ConConceptosCaja As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsConfigPGC.Config_PGCDataTable)
        If ConFormasPago Then EnlaceLineas(1, New CapaDatos.DsConfigPGC.Config_PGC_FormasPagoDataTable)
        If ConConceptosCaja Then EnlaceLineas(2, New CapaDatos.DsConfigPGC.Config_PGC_ConceptosCajaDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    ''' <summary>
    ''' The account of a payment form on a terminal; Nothing when the terminal has none for it.
    ''' </summary>
    Public Shared Function FindPaymentForm(ByVal Terminal As String, ByVal FormaPago As String) As CapaDatos.DsConfigPGC.Config_PGC_FormasPagoRow
        Dim Tabla As New CapaDatos.DsConfigPGC.Config_PGC_FormasPagoDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Config_PGC_FormasPago", "Terminal = @Terminal AND Forma_Pago = @Forma_Pago",
                                 New List(Of SqlParameter) From {New SqlParameter("@Terminal", Val(Terminal)), New SqlParameter("@Forma_Pago", Val(FormaPago))}, "Linea", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The debit and credit accounts of a cash concept on a terminal; Nothing when it has none.
    ''' </summary>
    Public Shared Function FindCashConcept(ByVal Terminal As String, ByVal Concepto As Decimal) As CapaDatos.DsConfigPGC.Config_PGC_ConceptosCajaRow
        Dim Tabla As New CapaDatos.DsConfigPGC.Config_PGC_ConceptosCajaDataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Config_PGC_ConceptosCaja", "Terminal = @Terminal AND Concepto = @Concepto",
                                 New List(Of SqlParameter) From {New SqlParameter("@Terminal", Val(Terminal)), New SqlParameter("@Concepto", Concepto)}, "Linea", True)
        End Using
        If Tabla.Count = 0 Then Return Nothing
        Return Tabla(0)
    End Function

    ''' <summary>
    ''' The Control_PGC mark column of a kind of posted documents: TB bar tickets, TM table
    ''' tickets, FM table invoices, FA delivery-note invoices, FR rectifying invoices, Re
    ''' remittances, Caja cash entries, FC purchase invoices, Pagos purchase payments; "" for any
    ''' other code.
    ''' </summary>
    Public Shared Function ColumnaControl(ByVal Clase As String) As String
        Select Case Clase.Trim.ToUpper
            Case "TB" : Return "Tic_Barra"
            Case "TM" : Return "Tic_Mesa"
            Case "FM" : Return "Fac_Mesa"
            Case "FA" : Return "Fac_Alb"
            Case "FR" : Return "Fac_Rec"
            Case "RE" : Return "Remesas_Hos"
            Case "CAJA" : Return "Caja"
            Case "FC" : Return "Fac_Compras"
            Case "PAGOS" : Return "Pagos_Compras"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' True when Control_PGC marks some day of the period as already exported for a terminal of
    ''' the range: Tipo 1 the point of sale's documents, remittances and cash, 2 management invoices
    ''' and collections, 3 purchases. Serie and Columna (a mark column), when given, narrow it.
    ''' </summary>
    Public Shared Function EntrySummary(ByVal Tipo As Integer, ByVal TerminalDesde As Decimal, ByVal TerminalHasta As Decimal, ByVal FechaDesde As Date, ByVal FechaHasta As Date,
                                        ByVal Serie As String, ByVal Columna As String) As Boolean
        Dim Marcas As String()
        If Columna.Trim <> "" Then
            Marcas = New String() {Columna.Trim}
        ElseIf Tipo = 2 Then
            Marcas = New String() {"Fac_Gestion", "Cobros_Gestion"}
        ElseIf Tipo = 3 Then
            Marcas = New String() {"Fac_Compras", "Pagos_Compras"}
        Else
            Marcas = New String() {"Tic_Barra", "Tic_Mesa", "Fac_Mesa", "Fac_Alb", "Fac_Rec", "Remesas_Hos", "Caja"}
        End If
        Dim Filtro As String = "Terminal >= @TerminalDesde AND Terminal <= @TerminalHasta AND Fecha >= @FechaDesde AND Fecha <= @FechaHasta AND (" &
            String.Join(" OR ", Array.ConvertAll(Marcas, Function(m) m & " = 1")) & ")"
        Dim Params As New List(Of SqlParameter) From {New SqlParameter("@TerminalDesde", TerminalDesde), New SqlParameter("@TerminalHasta", TerminalHasta),
            New SqlParameter("@FechaDesde", FechaDesde.Date), New SqlParameter("@FechaHasta", FechaHasta.Date.AddDays(1).AddSeconds(-1))}
        If Serie.Trim <> "" Then
            Filtro &= " AND Serie = @Serie"
            Params.Add(New SqlParameter("@Serie", Serie.Trim))
        End If
        Dim Tabla As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "Terminal", "Control_PGC", Filtro, Params, "", True)
        End Using
        Return Tabla.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Marks in Control_PGC the day of a terminal as exported for each kind of Clases (codes as
    ''' ColumnaControl, separated by "/"); purchases mark the day of their Serie (terminal 0).
    ''' </summary>
    Public Shared Sub MarcarExportado(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Clases As String, Optional ByVal Serie As String = "")
        Dim Tabla As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Tabla, "*", "Control_PGC", "Terminal = @Terminal AND Fecha = @Fecha AND Serie = @Serie",
                                 New List(Of SqlParameter) From {New SqlParameter("@Terminal", Terminal), New SqlParameter("@Fecha", Fecha.Date), New SqlParameter("@Serie", Serie)}, "", True)
            Dim Fila As DataRow
            If Tabla.Rows.Count = 0 Then
                Fila = Tabla.NewRow
                Fila("Terminal") = Terminal
                Fila("Fecha") = Fecha.Date
                Fila("Serie") = Serie
                Tabla.Rows.Add(Fila)
            Else
                Fila = Tabla.Rows(0)
            End If
            For Each Clase As String In Clases.Split("/"c)
                Dim Columna As String = ColumnaControl(Clase)
                If Columna <> "" AndAlso Tabla.Columns.Contains(Columna) Then Fila(Columna) = True
            Next
            Ta.Update(Tabla, "*", "Control_PGC")
        End Using
    End Sub

End Class
