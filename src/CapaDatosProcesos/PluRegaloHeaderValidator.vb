' Validates edits to a Jalterix settings header: switching ActivarJalterix on, and the ten gift
' PLU fields PluRegalo1 to PluRegalo10. The constructor binds the header to a new Config_Jalterix
' table, and EnlaceTipadoCabecera keeps the typed row in PromoSettings. ValidarCampoCabecera reads
' the values from PromoSettings, so that field must be set before any validation. Each gift PLU is
' split by SepararLoteDeNumSerie into a lot and a final serial digit, and the lot must match the
' slot number.
Imports System.Data
Imports Traducs.Traducs

Partial Public Class PluRegaloHeaderValidator
    Inherits CapaUtil.zMantenimiento

    ' Typed view of the Jalterix settings row held (Config_Jalterix).
    Public PromoSettings As CapaDatos.DsJalterix.Config_JalterixRow

    Public Sub New()
        MyBase.New(0)
        ' The header is bound to a fresh, empty typed table, so the rows it works on come from
        ' this schema.
        EnlaceCabecera(New CapaDatos.DsJalterix.Config_JalterixDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' Assigning the plain DataRow to the typed field converts it, so dr must be a row of a
        ' Config_Jalterix table.
        PromoSettings = dr
    End Sub

    ''' <summary>
    ''' A gift PLU is a lot number followed by one serial digit: 99999912 is lot 9999991, serial 2.
    ''' </summary>
    Private Shared Sub SepararLoteDeNumSerie(ByVal pPlu As Decimal, ByRef pLote As Decimal, ByRef pNumSerie As Decimal)
        ' Example: 99999910 / 10 = 9999991.0, so the lot is 9999991 and the serial is 0. A
        ' fractional PLU such as 99999912.5 leaves a fractional serial of 2.5.
        pLote = Decimal.Truncate(pPlu / 10)
        pNumSerie = pPlu - pLote * 10
    End Sub
    ''' <summary>
    ''' Only the block matching Columna runs, because the column names differ. Values are taken from
    ''' PromoSettings, not ValorColum. pMensaje is set only on failure, and a zero or negative PLU
    ''' skips its check entirely.
    ''' </summary>
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As DataColumn, ByRef pRowDatos As DataRow, ByRef ValorColum As [Object], ByRef pMensaje As String)
        Dim nLote As [Decimal]
        Dim nNumSerie As [Decimal]
        Dim nValor As [Decimal]
        If Columna.ColumnName = "ActivarJalterix" AndAlso PromoSettings.ActivarJalterix Then
            ' ElseIf means that when both conditions hold, the retail-agreement message wins.
            If AppConfiguration.EsAcuerdoRetail() Then
                pMensaje = [Traduc](14125)
            ElseIf AppConfiguration.EsTiendaJalterix() Then
                pMensaje = [Traduc](14126)
            End If
        End If
        If Columna.ColumnName = "PluRegalo1" AndAlso PromoSettings.PluRegalo1 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo1, nLote, nNumSerie)
            ' Slot 1 also rejects serial 0, so 99999910 fails here even though its lot is 9999991.
            ' The accepted values are 99999911 to 99999919.
            If nLote <> 9999991 OrElse nNumSerie = 0 Then
                pMensaje = [String].Format([Traduc](14128), 9999991D, 99999910D)
            Else
                nValor = PromoSettings.PluRegalo1
                ' This still runs for a fractional value that passes the lot check, such as
                ' 99999912.5, because its serial 2.5 is nonzero.
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo2" AndAlso PromoSettings.PluRegalo2 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo2, nLote, nNumSerie)
            ' Slots 2 to 9 check only the lot, so serial 0 is accepted here: 99999920 gives lot
            ' 9999992 and passes.
            If nLote <> 9999992 Then
                pMensaje = [String].Format([Traduc](14127), 9999992D)
            Else
                nValor = PromoSettings.PluRegalo2
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo3" AndAlso PromoSettings.PluRegalo3 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo3, nLote, nNumSerie)
            If nLote <> 9999993 Then
                pMensaje = [String].Format([Traduc](14127), 9999993D)
            Else
                nValor = PromoSettings.PluRegalo3
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo4" AndAlso PromoSettings.PluRegalo4 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo4, nLote, nNumSerie)
            If nLote <> 9999994 Then
                pMensaje = [String].Format([Traduc](14127), 9999994D)
            Else
                nValor = PromoSettings.PluRegalo4
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo5" AndAlso PromoSettings.PluRegalo5 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo5, nLote, nNumSerie)
            If nLote <> 9999995 Then
                pMensaje = [String].Format([Traduc](14127), 9999995D)
            Else
                nValor = PromoSettings.PluRegalo5
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo6" AndAlso PromoSettings.PluRegalo6 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo6, nLote, nNumSerie)
            If nLote <> 9999996 Then
                pMensaje = [String].Format([Traduc](14127), 9999996D)
            Else
                nValor = PromoSettings.PluRegalo6
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo7" AndAlso PromoSettings.PluRegalo7 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo7, nLote, nNumSerie)
            If nLote <> 9999997 Then
                pMensaje = [String].Format([Traduc](14127), 9999997D)
            Else
                nValor = PromoSettings.PluRegalo7
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo8" AndAlso PromoSettings.PluRegalo8 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo8, nLote, nNumSerie)
            If nLote <> 9999998 Then
                pMensaje = [String].Format([Traduc](14127), 9999998D)
            Else
                nValor = PromoSettings.PluRegalo8
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo9" AndAlso PromoSettings.PluRegalo9 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo9, nLote, nNumSerie)
            If nLote <> 9999999 Then
                pMensaje = [String].Format([Traduc](14127), 9999999D)
            Else
                nValor = PromoSettings.PluRegalo9
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
        If Columna.ColumnName = "PluRegalo10" AndAlso PromoSettings.PluRegalo10 > 0 Then
            SepararLoteDeNumSerie(PromoSettings.PluRegalo10, nLote, nNumSerie)
            ' Lot*10+serial rebuilds the whole PLU, so slot 10 accepts exactly 99999910, the value
            ' slot 1 rejects.
            If nLote * 10 + nNumSerie <> 99999910 Then
                pMensaje = [String].Format([Traduc](14127), 99999910D)
            Else
                nValor = PromoSettings.PluRegalo10
                If Not CapaUtil.zRutinas.IsNumericoPuro(nValor.ToString()) Then pMensaje = [Traduc](8252)
            End If
        End If
    End Sub
End Class
