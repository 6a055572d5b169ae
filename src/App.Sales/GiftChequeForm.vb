' Declares four private fields that each GiftChequeForm instance holds as its own state.
Imports System.Windows.Forms
Imports CapaUtil.zFormatStr
Imports CapaUtil

Partial Public Class GiftChequeForm

#Region " Declaraciones "
    Private VbDelImporte As Decimal
    Private VbGrabarChe As Boolean
    Private VsImpresora As zClsImpresion
    Private VfeFechaControl As Date
#End Region

End Class
